Partial Class Report_Payment_Day
    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Payment_Day))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Txt_Book_Name = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_Name = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.detailCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.unitCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.money_RCVCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_RCVCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.qtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.fT_dateTHGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.fT_dateTHGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.group_DetailGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.group_DetailGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Form_Day = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.unitDataTextBox = New Telerik.Reporting.TextBox()
        Me.money_RCVDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_RCVDataTextBox = New Telerik.Reporting.TextBox()
        Me.qtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.768R)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox12, Me.TextBox11})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.labelsGroupFooterSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:#,##0.00}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.365R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.506R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= SUM(Fields.Qty)"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Format = "{0:#,##0.00}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "= SUM(Fields.Money_Pay)"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox11.Format = "{0:#,##0.00}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.506R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= SUM(Fields.Total_Money_Pay)"
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Book_Name, Me.TextBox23, Me.Txt_Cus_Name, Me.TextBox24, Me.detailCaptionTextBox, Me.unitCaptionTextBox, Me.money_RCVCaptionTextBox, Me.total_Money_RCVCaptionTextBox, Me.qtyCaptionTextBox, Me.TextBox8, Me.TextBox5})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'Txt_Book_Name
        '
        Me.Txt_Book_Name.CanGrow = True
        Me.Txt_Book_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Book_Name.Name = "Txt_Book_Name"
        Me.Txt_Book_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.599R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Book_Name.Style.Color = System.Drawing.Color.Black
        Me.Txt_Book_Name.Style.Font.Bold = True
        Me.Txt_Book_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Book_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Book_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Book_Name.StyleName = "Data"
        Me.Txt_Book_Name.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.847R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "สมุดบัญชี"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.CanGrow = True
        Me.Txt_Cus_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.599R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Cus_Name.Style.Color = System.Drawing.Color.Black
        Me.Txt_Cus_Name.Style.Font.Bold = True
        Me.Txt_Cus_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Cus_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Cus_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Cus_Name.StyleName = "Data"
        Me.Txt_Cus_Name.Value = ""
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.847R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = "Data"
        Me.TextBox24.Value = "ชื่อลูกค้า"
        '
        'detailCaptionTextBox
        '
        Me.detailCaptionTextBox.CanGrow = True
        Me.detailCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.846R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.detailCaptionTextBox.Name = "detailCaptionTextBox"
        Me.detailCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.864R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.detailCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.detailCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.detailCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.detailCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detailCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detailCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.detailCaptionTextBox.Style.Font.Bold = True
        Me.detailCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.detailCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.detailCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.detailCaptionTextBox.StyleName = "Caption"
        Me.detailCaptionTextBox.Value = "รายการ"
        '
        'unitCaptionTextBox
        '
        Me.unitCaptionTextBox.CanGrow = True
        Me.unitCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.711R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.unitCaptionTextBox.Name = "unitCaptionTextBox"
        Me.unitCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.654R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.unitCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.unitCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.unitCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.unitCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.unitCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.unitCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.unitCaptionTextBox.Style.Font.Bold = True
        Me.unitCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.unitCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.unitCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.unitCaptionTextBox.StyleName = "Caption"
        Me.unitCaptionTextBox.Value = "หน่วยนับ"
        '
        'money_RCVCaptionTextBox
        '
        Me.money_RCVCaptionTextBox.CanGrow = True
        Me.money_RCVCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.852R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.money_RCVCaptionTextBox.Name = "money_RCVCaptionTextBox"
        Me.money_RCVCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.594R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.money_RCVCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.money_RCVCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.money_RCVCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.money_RCVCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.money_RCVCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.money_RCVCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.money_RCVCaptionTextBox.Style.Font.Bold = True
        Me.money_RCVCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.money_RCVCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.money_RCVCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.money_RCVCaptionTextBox.StyleName = "Caption"
        Me.money_RCVCaptionTextBox.Value = "จำนวนเงิน"
        '
        'total_Money_RCVCaptionTextBox
        '
        Me.total_Money_RCVCaptionTextBox.CanGrow = True
        Me.total_Money_RCVCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.446R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.total_Money_RCVCaptionTextBox.Name = "total_Money_RCVCaptionTextBox"
        Me.total_Money_RCVCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.441R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_Money_RCVCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.total_Money_RCVCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.total_Money_RCVCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.total_Money_RCVCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.total_Money_RCVCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.total_Money_RCVCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.total_Money_RCVCaptionTextBox.Style.Font.Bold = True
        Me.total_Money_RCVCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.total_Money_RCVCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.total_Money_RCVCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.total_Money_RCVCaptionTextBox.StyleName = "Caption"
        Me.total_Money_RCVCaptionTextBox.Value = "รวมจำนวนเงิน"
        '
        'qtyCaptionTextBox
        '
        Me.qtyCaptionTextBox.CanGrow = True
        Me.qtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.365R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.qtyCaptionTextBox.Name = "qtyCaptionTextBox"
        Me.qtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.487R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.qtyCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.qtyCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.qtyCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.qtyCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.qtyCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.qtyCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.qtyCaptionTextBox.Style.Font.Bold = True
        Me.qtyCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.qtyCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.qtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.qtyCaptionTextBox.StyleName = "Caption"
        Me.qtyCaptionTextBox.Value = "จำนวน"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.382R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "วันที่"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.481R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.365R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "ลำดับ"
        '
        'fT_dateTHGroupFooterSection
        '
        Me.fT_dateTHGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.fT_dateTHGroupFooterSection.Name = "fT_dateTHGroupFooterSection"
        '
        'fT_dateTHGroupHeaderSection
        '
        Me.fT_dateTHGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.fT_dateTHGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.fT_dateTHGroupHeaderSection.Name = "fT_dateTHGroupHeaderSection"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.611R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.FT_dateTH"
        '
        'group_DetailGroupFooterSection
        '
        Me.group_DetailGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.group_DetailGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox9, Me.TextBox6})
        Me.group_DetailGroupFooterSection.Name = "group_DetailGroupFooterSection"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox10.Format = "{0:#,##0.00}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.365R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.506R), Telerik.Reporting.Drawing.Unit.Cm(0.51R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "= SUM(Fields.Qty)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox9.Format = "{0:#,##0.00}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.51R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "= SUM(Fields.Money_Pay)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:#,##0.00}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.506R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.51R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= SUM(Fields.Total_Money_Pay)"
        '
        'group_DetailGroupHeaderSection
        '
        Me.group_DetailGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.group_DetailGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2})
        Me.group_DetailGroupHeaderSection.Name = "group_DetailGroupHeaderSection"
        '
        'TextBox2
        '
        Me.TextBox2.Angle = 0.0R
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.767R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.943R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.Group_detail"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAccount"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox3, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.titleTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox4
        '
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Format = "{0:dd/MM/yyyy}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.161R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.StyleName = "PageInfo"
        Me.TextBox4.Value = "=NOW()"
        '
        'TextBox3
        '
        Me.TextBox3.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.161R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = "PageInfo"
        Me.TextBox3.Value = "=PageNumber"
        '
        'TextBox16
        '
        Me.TextBox16.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.373R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.788R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.StyleName = "PageInfo"
        Me.TextBox16.Value = "หน้า"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.373R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.788R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "พิมพ์"
        '
        'TextBox18
        '
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.035R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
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
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "PageInfo"
        Me.TextBox19.Value = "/"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.088R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.079R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Name = "Tahoma"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.titleTextBox.Style.Font.Underline = False
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "รายงานรายจ่าย ประจำวัน"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Form_Day, Me.TextBox20, Me.TextBox22, Me.Txt_To_Day})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Form_Day
        '
        Me.Txt_Form_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Form_Day.Format = "{0:dd/MM/yyyy}"
        Me.Txt_Form_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.188R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Txt_Form_Day.Name = "Txt_Form_Day"
        Me.Txt_Form_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Form_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Form_Day.StyleName = "PageInfo"
        Me.Txt_Form_Day.Value = ""
        '
        'TextBox20
        '
        Me.TextBox20.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.053R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.135R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.StyleName = "PageInfo"
        Me.TextBox20.Value = "จากวันที่"
        '
        'TextBox22
        '
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.868R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.532R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = "PageInfo"
        Me.TextBox22.Value = "ถึง"
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_To_Day.Format = "{0:dd/MM/yyyy}"
        Me.Txt_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_To_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_To_Day.StyleName = "PageInfo"
        Me.Txt_To_Day.Value = ""
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.TextBox21, Me.TextBox14, Me.TextBox15})
        Me.reportFooter.Name = "reportFooter"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox25.Format = "{0:#,##0.00}"
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.506R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "= SUM(Fields.Total_Money_Pay)"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Format = "{0:#,##0.00}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "= SUM(Fields.Money_Pay)"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox14.Format = "{0:#,##0.00}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.346R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.525R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= SUM(Fields.Qty)"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.047R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "รวมยอดเงินสุทธิ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detailDataTextBox, Me.unitDataTextBox, Me.money_RCVDataTextBox, Me.total_Money_RCVDataTextBox, Me.qtyDataTextBox, Me.TextBox7})
        Me.detail.Name = "detail"
        '
        'detailDataTextBox
        '
        Me.detailDataTextBox.CanGrow = True
        Me.detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.detailDataTextBox.Name = "detailDataTextBox"
        Me.detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.229R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.detailDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.detailDataTextBox.Style.Font.Name = "Tahoma"
        Me.detailDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.detailDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.detailDataTextBox.StyleName = "Data"
        Me.detailDataTextBox.Value = "= Fields.Detail+"" ""+ Fields.Remark"
        '
        'unitDataTextBox
        '
        Me.unitDataTextBox.CanGrow = True
        Me.unitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.73R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.unitDataTextBox.Name = "unitDataTextBox"
        Me.unitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.unitDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.unitDataTextBox.Style.Font.Name = "Tahoma"
        Me.unitDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.unitDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.unitDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.unitDataTextBox.StyleName = "Data"
        Me.unitDataTextBox.Value = "= Fields.Unit"
        '
        'money_RCVDataTextBox
        '
        Me.money_RCVDataTextBox.CanGrow = True
        Me.money_RCVDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.money_RCVDataTextBox.Format = "{0:#,##0.00}"
        Me.money_RCVDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.money_RCVDataTextBox.Name = "money_RCVDataTextBox"
        Me.money_RCVDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.money_RCVDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.money_RCVDataTextBox.Style.Font.Name = "Tahoma"
        Me.money_RCVDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.money_RCVDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.money_RCVDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.money_RCVDataTextBox.StyleName = "Data"
        Me.money_RCVDataTextBox.Value = "= Fields.Money_Pay"
        '
        'total_Money_RCVDataTextBox
        '
        Me.total_Money_RCVDataTextBox.CanGrow = True
        Me.total_Money_RCVDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Money_RCVDataTextBox.Format = "{0:#,##0.00}"
        Me.total_Money_RCVDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.506R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.total_Money_RCVDataTextBox.Name = "total_Money_RCVDataTextBox"
        Me.total_Money_RCVDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.total_Money_RCVDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.total_Money_RCVDataTextBox.Style.Font.Bold = False
        Me.total_Money_RCVDataTextBox.Style.Font.Name = "Tahoma"
        Me.total_Money_RCVDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.total_Money_RCVDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_Money_RCVDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.total_Money_RCVDataTextBox.StyleName = "Data"
        Me.total_Money_RCVDataTextBox.Value = "= Fields.Total_Money_Pay"
        '
        'qtyDataTextBox
        '
        Me.qtyDataTextBox.CanGrow = True
        Me.qtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.qtyDataTextBox.Format = "{0:#,##0.00}"
        Me.qtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.365R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.qtyDataTextBox.Name = "qtyDataTextBox"
        Me.qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.506R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.qtyDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.qtyDataTextBox.Style.Font.Name = "Tahoma"
        Me.qtyDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.qtyDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.qtyDataTextBox.StyleName = "Data"
        Me.qtyDataTextBox.Value = "= Fields.Qty"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "=RowNumber()"
        '
        'Report_Payment_Day
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.fT_dateTHGroupFooterSection
        Group2.GroupHeader = Me.fT_dateTHGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.FT_dateTH"))
        Group2.Name = "fT_dateTHGroup"
        Group3.GroupFooter = Me.group_DetailGroupFooterSection
        Group3.GroupHeader = Me.group_DetailGroupHeaderSection
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Group_Detail"))
        Group3.Name = "group_DetailGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.fT_dateTHGroupHeaderSection, Me.fT_dateTHGroupFooterSection, Me.group_DetailGroupHeaderSection, Me.group_DetailGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Payment_Day"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(16.952R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents fT_dateTHGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents fT_dateTHGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents group_DetailGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents group_DetailGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Form_Day As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Book_Name As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Cus_Name As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents detailCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unitCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents money_RCVCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_RCVCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents qtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents money_RCVDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_RCVDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
End Class
