Partial Public Class Report_Print_Preview_IV
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Print_Preview_IV))
        Dim group9 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group10 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule15 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule16 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule17 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule18 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill_EN = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill_TH = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Txt_Add2 = New Telerik.Reporting.TextBox()
        Me.Txt_Tax_id = New Telerik.Reporting.TextBox()
        Me.Txt_Phone_Email = New Telerik.Reporting.TextBox()
        Me.Txt_Add1 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.Panel1_Shop = New Telerik.Reporting.Panel()
        Me.Text_ShopName1 = New Telerik.Reporting.TextBox()
        Me.Text_Chk1 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName2 = New Telerik.Reporting.TextBox()
        Me.Text_Chk2 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName3 = New Telerik.Reporting.TextBox()
        Me.Text_Chk3 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName4 = New Telerik.Reporting.TextBox()
        Me.Text_Chk4 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName5 = New Telerik.Reporting.TextBox()
        Me.Text_Chk5 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName6 = New Telerik.Reporting.TextBox()
        Me.Text_Chk6 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName7 = New Telerik.Reporting.TextBox()
        Me.Text_Chk7 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName8 = New Telerik.Reporting.TextBox()
        Me.Text_Chk8 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName9 = New Telerik.Reporting.TextBox()
        Me.Text_Chk9 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName10 = New Telerik.Reporting.TextBox()
        Me.Text_Chk10 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName11 = New Telerik.Reporting.TextBox()
        Me.Text_Chk11 = New Telerik.Reporting.TextBox()
        Me.Text_Chk12 = New Telerik.Reporting.TextBox()
        Me.Text_ShopName12 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price_Next_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.Txt_Bath_Thai = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.itemPrintHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.itemPrintFooter = New Telerik.Reporting.GroupFooterSection()
        Me.serialPrintHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.serialPrintFooter = New Telerik.Reporting.GroupFooterSection()
        Me.TxtSerialCaption = New Telerik.Reporting.TextBox()
        Me.TxtSerialLine = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.Txt_Price = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price = New Telerik.Reporting.TextBox()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.PictureBox2_QR = New Telerik.Reporting.PictureBox()
        Me.txt_Notification_bil_sale = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.789R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27, Me.TextBox26, Me.TextBox25, Me.TextBox24, Me.TextBox21, Me.p_IDCaptionTextBox})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.labelsGroupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.689R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox27.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "ลำดับ"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.557R), Telerik.Reporting.Drawing.Unit.Cm(0.689R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox26.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Name = "Tahoma"
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = "รวมราคา "
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.969R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.431R), Telerik.Reporting.Drawing.Unit.Cm(0.689R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox25.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "ราคา/หน่วย"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.303R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.666R), Telerik.Reporting.Drawing.Unit.Cm(0.689R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "จำนวน"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.103R), Telerik.Reporting.Drawing.Unit.Cm(0.689R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "รายละเอียด"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.689R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.p_IDCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "รหัสสินค้า"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(6.206R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox37, Me.TextBox34, Me.TextBox17, Me.pageInfoTextBox, Me.TextBox23, Me.TextBox22, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox14, Me.Txt_Title_Bill_EN, Me.Txt_Title_Bill_TH, Me.TextBox55, Me.TextBox54, Me.TextBox6, Me.TextBox5, Me.Txt_Add2, Me.Txt_Tax_id, Me.Txt_Phone_Email, Me.Txt_Add1, Me.Txt_Shop_Name, Me.PictureBox1, Me.TextBox12, Me.TextBox38})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.788R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.769R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = "Title"
        Me.TextBox1.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = "Title"
        Me.TextBox2.Value = "ต้นฉบับ / ORIGINAL"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.198R), Telerik.Reporting.Drawing.Unit.Cm(0.191R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.489R), Telerik.Reporting.Drawing.Unit.Cm(0.191R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.7R), Telerik.Reporting.Drawing.Unit.Cm(0.191R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.875R), Telerik.Reporting.Drawing.Unit.Cm(0.191R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Bold = True
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "ชื่อลูกค้า :"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.695R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "ข้อมูลติดต่อ :"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "ที่อยู่ :"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.498R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.059R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.DL_Name"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.498R), Telerik.Reporting.Drawing.Unit.Cm(4.695R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.DL_Phone"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.498R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.059R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.DL_ad1+"" ""+ Fields.DL_ad2+"" ""+ Fields.DL_ad3+"" ""+ Fields.DL_ad4+"" ""+ Fiel" &
    "ds.DL_ad5+"" ""+ Fields.DL_ad6+"" ""+ Fields.DL_ad7"
        '
        'Txt_Title_Bill_EN
        '
        Me.Txt_Title_Bill_EN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_Title_Bill_EN.Name = "Txt_Title_Bill_EN"
        Me.Txt_Title_Bill_EN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.326R), Telerik.Reporting.Drawing.Unit.Cm(0.618R))
        Me.Txt_Title_Bill_EN.Style.Font.Name = "Angsana New"
        Me.Txt_Title_Bill_EN.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.Txt_Title_Bill_EN.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill_EN.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Title_Bill_EN.StyleName = "Title"
        Me.Txt_Title_Bill_EN.Value = "RECEIPT "
        '
        'Txt_Title_Bill_TH
        '
        Me.Txt_Title_Bill_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.783R))
        Me.Txt_Title_Bill_TH.Name = "Txt_Title_Bill_TH"
        Me.Txt_Title_Bill_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.326R), Telerik.Reporting.Drawing.Unit.Cm(0.783R))
        Me.Txt_Title_Bill_TH.Style.Font.Name = "Angsana New"
        Me.Txt_Title_Bill_TH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.Txt_Title_Bill_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Title_Bill_TH.StyleName = "Title"
        Me.Txt_Title_Bill_TH.Value = "ใบเสร็จรับเงิน "
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.187R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.204R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "เลขที่บิล / Bill NO :"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.489R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "= Fields.Bil_ID"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.489R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.Bil_DateTH"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.187R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.204R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "วันที่เอกสาร / DATE :"
        '
        'Txt_Add2
        '
        Me.Txt_Add2.CanGrow = True
        Me.Txt_Add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.729R))
        Me.Txt_Add2.Name = "Txt_Add2"
        Me.Txt_Add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.614R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.Txt_Add2.Style.Color = System.Drawing.Color.Black
        Me.Txt_Add2.Style.Font.Name = "Tahoma"
        Me.Txt_Add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Add2.StyleName = "Data"
        Me.Txt_Add2.Value = "= Fields.Shop_Address2"
        '
        'Txt_Tax_id
        '
        Me.Txt_Tax_id.CanGrow = True
        Me.Txt_Tax_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(2.724R))
        Me.Txt_Tax_id.Name = "Txt_Tax_id"
        Me.Txt_Tax_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.795R), Telerik.Reporting.Drawing.Unit.Cm(0.508R))
        Me.Txt_Tax_id.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Tax_id.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Tax_id.Style.Color = System.Drawing.Color.Black
        Me.Txt_Tax_id.Style.Font.Name = "Tahoma"
        Me.Txt_Tax_id.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Tax_id.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Tax_id.StyleName = "Data"
        Me.Txt_Tax_id.Value = "= ""เลขประจำตัวผู้เสียภาษี : ""+Fields.Shop_Taxid"
        '
        'Txt_Phone_Email
        '
        Me.Txt_Phone_Email.CanGrow = True
        Me.Txt_Phone_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(2.224R))
        Me.Txt_Phone_Email.Name = "Txt_Phone_Email"
        Me.Txt_Phone_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.795R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Phone_Email.Style.Color = System.Drawing.Color.Black
        Me.Txt_Phone_Email.Style.Font.Name = "Tahoma"
        Me.Txt_Phone_Email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Phone_Email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Phone_Email.StyleName = "Data"
        Me.Txt_Phone_Email.Value = "= ""โทร : ""+ Fields.Shop_Phone+""  ""+ Fields.Shop_Email"
        '
        'Txt_Add1
        '
        Me.Txt_Add1.CanGrow = True
        Me.Txt_Add1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.995R), Telerik.Reporting.Drawing.Unit.Cm(1.229R))
        Me.Txt_Add1.Name = "Txt_Add1"
        Me.Txt_Add1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.614R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Add1.Style.Color = System.Drawing.Color.Black
        Me.Txt_Add1.Style.Font.Name = "Tahoma"
        Me.Txt_Add1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Add1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Add1.StyleName = "Data"
        Me.Txt_Add1.Value = "= Fields.Shop_Address"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.61R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.Txt_Shop_Name.Style.Color = System.Drawing.Color.Black
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_Shop_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Shop_Name.StyleName = "Data"
        Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.015R), Telerik.Reporting.Drawing.Unit.Cm(0.191R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(1.994R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = Nothing
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.498R), Telerik.Reporting.Drawing.Unit.Cm(5.195R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "= Fields.DL_Taxid"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.195R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "เลขผู้เสียภาษี :"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(9.1R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1_Shop, Me.TextBox4, Me.TextBox13, Me.TextBox16, Me.TextBox32, Me.TextBox33, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox53, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.PictureBox2_QR})
        Me.pageFooter.Name = "pageFooter"
        '
        'Panel1_Shop
        '
        Me.Panel1_Shop.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Text_ShopName1, Me.Text_Chk1, Me.Text_ShopName2, Me.Text_Chk2, Me.Text_ShopName3, Me.Text_Chk3, Me.Text_ShopName4, Me.Text_Chk4, Me.Text_ShopName5, Me.Text_Chk5, Me.Text_ShopName6, Me.Text_Chk6, Me.Text_ShopName7, Me.Text_Chk7, Me.Text_ShopName8, Me.Text_Chk8, Me.Text_ShopName9, Me.Text_Chk9, Me.Text_ShopName10, Me.Text_Chk10, Me.Text_ShopName11, Me.Text_Chk11, Me.Text_Chk12, Me.Text_ShopName12})
        Me.Panel1_Shop.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.12R))
        Me.Panel1_Shop.Name = "Panel1_Shop"
        Me.Panel1_Shop.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.649R), Telerik.Reporting.Drawing.Unit.Cm(1.474R))
        '
        'Text_ShopName1
        '
        Me.Text_ShopName1.CanGrow = True
        Me.Text_ShopName1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.Text_ShopName1.Name = "Text_ShopName1"
        Me.Text_ShopName1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.358R))
        Me.Text_ShopName1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName1.Style.Visible = False
        Me.Text_ShopName1.StyleName = "Caption"
        Me.Text_ShopName1.Value = "ร้าน1"
        '
        'Text_Chk1
        '
        Me.Text_Chk1.CanGrow = True
        Me.Text_Chk1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.199R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.Text_Chk1.Name = "Text_Chk1"
        Me.Text_Chk1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk1.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk1.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk1.Style.Font.Bold = False
        Me.Text_Chk1.Style.Font.Name = "Tahoma"
        Me.Text_Chk1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk1.Style.Visible = False
        Me.Text_Chk1.StyleName = "Caption"
        Me.Text_Chk1.Value = ""
        '
        'Text_ShopName2
        '
        Me.Text_ShopName2.CanGrow = True
        Me.Text_ShopName2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.449R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.Text_ShopName2.Name = "Text_ShopName2"
        Me.Text_ShopName2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.358R))
        Me.Text_ShopName2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName2.Style.Visible = False
        Me.Text_ShopName2.StyleName = "Caption"
        Me.Text_ShopName2.Value = "ร้าน2"
        '
        'Text_Chk2
        '
        Me.Text_Chk2.CanGrow = True
        Me.Text_Chk2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.977R), Telerik.Reporting.Drawing.Unit.Cm(0.157R))
        Me.Text_Chk2.Name = "Text_Chk2"
        Me.Text_Chk2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk2.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk2.Style.Font.Bold = False
        Me.Text_Chk2.Style.Font.Name = "Tahoma"
        Me.Text_Chk2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk2.Style.Visible = False
        Me.Text_Chk2.StyleName = "Caption"
        Me.Text_Chk2.Value = ""
        '
        'Text_ShopName3
        '
        Me.Text_ShopName3.CanGrow = True
        Me.Text_ShopName3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.449R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.Text_ShopName3.Name = "Text_ShopName3"
        Me.Text_ShopName3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.358R))
        Me.Text_ShopName3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName3.Style.Visible = False
        Me.Text_ShopName3.StyleName = "Caption"
        Me.Text_ShopName3.Value = "ร้าน3"
        '
        'Text_Chk3
        '
        Me.Text_Chk3.CanGrow = True
        Me.Text_Chk3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.049R), Telerik.Reporting.Drawing.Unit.Cm(0.157R))
        Me.Text_Chk3.Name = "Text_Chk3"
        Me.Text_Chk3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk3.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk3.Style.Font.Bold = False
        Me.Text_Chk3.Style.Font.Name = "Tahoma"
        Me.Text_Chk3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk3.Style.Visible = False
        Me.Text_Chk3.StyleName = "Caption"
        Me.Text_Chk3.Value = ""
        '
        'Text_ShopName4
        '
        Me.Text_ShopName4.CanGrow = True
        Me.Text_ShopName4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.349R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.Text_ShopName4.Name = "Text_ShopName4"
        Me.Text_ShopName4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.358R))
        Me.Text_ShopName4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName4.Style.Visible = False
        Me.Text_ShopName4.StyleName = "Caption"
        Me.Text_ShopName4.Value = "ร้าน4"
        '
        'Text_Chk4
        '
        Me.Text_Chk4.CanGrow = True
        Me.Text_Chk4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.866R), Telerik.Reporting.Drawing.Unit.Cm(0.157R))
        Me.Text_Chk4.Name = "Text_Chk4"
        Me.Text_Chk4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk4.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk4.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk4.Style.Font.Bold = False
        Me.Text_Chk4.Style.Font.Name = "Tahoma"
        Me.Text_Chk4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk4.Style.Visible = False
        Me.Text_Chk4.StyleName = "Caption"
        Me.Text_Chk4.Value = ""
        '
        'Text_ShopName5
        '
        Me.Text_ShopName5.CanGrow = True
        Me.Text_ShopName5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.554R))
        Me.Text_ShopName5.Name = "Text_ShopName5"
        Me.Text_ShopName5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.Text_ShopName5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName5.Style.Visible = False
        Me.Text_ShopName5.StyleName = "Caption"
        Me.Text_ShopName5.Value = "ร้าน5"
        '
        'Text_Chk5
        '
        Me.Text_Chk5.CanGrow = True
        Me.Text_Chk5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.203R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.Text_Chk5.Name = "Text_Chk5"
        Me.Text_Chk5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk5.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk5.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk5.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk5.Style.Font.Bold = False
        Me.Text_Chk5.Style.Font.Name = "Tahoma"
        Me.Text_Chk5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk5.Style.Visible = False
        Me.Text_Chk5.StyleName = "Caption"
        Me.Text_Chk5.Value = ""
        '
        'Text_ShopName6
        '
        Me.Text_ShopName6.CanGrow = True
        Me.Text_ShopName6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.449R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.Text_ShopName6.Name = "Text_ShopName6"
        Me.Text_ShopName6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_ShopName6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName6.Style.Visible = False
        Me.Text_ShopName6.StyleName = "Caption"
        Me.Text_ShopName6.Value = "ร้าน6"
        '
        'Text_Chk6
        '
        Me.Text_Chk6.CanGrow = True
        Me.Text_Chk6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.977R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.Text_Chk6.Name = "Text_Chk6"
        Me.Text_Chk6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk6.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk6.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk6.Style.Font.Bold = False
        Me.Text_Chk6.Style.Font.Name = "Tahoma"
        Me.Text_Chk6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk6.Style.Visible = False
        Me.Text_Chk6.StyleName = "Caption"
        Me.Text_Chk6.Value = ""
        '
        'Text_ShopName7
        '
        Me.Text_ShopName7.CanGrow = True
        Me.Text_ShopName7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.449R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.Text_ShopName7.Name = "Text_ShopName7"
        Me.Text_ShopName7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.279R))
        Me.Text_ShopName7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName7.Style.Visible = False
        Me.Text_ShopName7.StyleName = "Caption"
        Me.Text_ShopName7.Value = "ร้าน7"
        '
        'Text_Chk7
        '
        Me.Text_Chk7.CanGrow = True
        Me.Text_Chk7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.049R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.Text_Chk7.Name = "Text_Chk7"
        Me.Text_Chk7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk7.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk7.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk7.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk7.Style.Font.Bold = False
        Me.Text_Chk7.Style.Font.Name = "Tahoma"
        Me.Text_Chk7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk7.Style.Visible = False
        Me.Text_Chk7.StyleName = "Caption"
        Me.Text_Chk7.Value = ""
        '
        'Text_ShopName8
        '
        Me.Text_ShopName8.CanGrow = True
        Me.Text_ShopName8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.349R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.Text_ShopName8.Name = "Text_ShopName8"
        Me.Text_ShopName8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.326R))
        Me.Text_ShopName8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName8.Style.Visible = False
        Me.Text_ShopName8.StyleName = "Caption"
        Me.Text_ShopName8.Value = "ร้าน8"
        '
        'Text_Chk8
        '
        Me.Text_Chk8.CanGrow = True
        Me.Text_Chk8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.866R), Telerik.Reporting.Drawing.Unit.Cm(0.554R))
        Me.Text_Chk8.Name = "Text_Chk8"
        Me.Text_Chk8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk8.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk8.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk8.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk8.Style.Font.Bold = False
        Me.Text_Chk8.Style.Font.Name = "Tahoma"
        Me.Text_Chk8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk8.Style.Visible = False
        Me.Text_Chk8.StyleName = "Caption"
        Me.Text_Chk8.Value = ""
        '
        'Text_ShopName9
        '
        Me.Text_ShopName9.CanGrow = True
        Me.Text_ShopName9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.974R))
        Me.Text_ShopName9.Name = "Text_ShopName9"
        Me.Text_ShopName9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Text_ShopName9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName9.Style.Visible = False
        Me.Text_ShopName9.StyleName = "Caption"
        Me.Text_ShopName9.Value = "ร้าน9"
        '
        'Text_Chk9
        '
        Me.Text_Chk9.CanGrow = True
        Me.Text_Chk9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.203R), Telerik.Reporting.Drawing.Unit.Cm(1.027R))
        Me.Text_Chk9.Name = "Text_Chk9"
        Me.Text_Chk9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk9.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk9.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk9.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk9.Style.Font.Bold = False
        Me.Text_Chk9.Style.Font.Name = "Tahoma"
        Me.Text_Chk9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk9.Style.Visible = False
        Me.Text_Chk9.StyleName = "Caption"
        Me.Text_Chk9.Value = ""
        '
        'Text_ShopName10
        '
        Me.Text_ShopName10.CanGrow = True
        Me.Text_ShopName10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.449R), Telerik.Reporting.Drawing.Unit.Cm(0.967R))
        Me.Text_ShopName10.Name = "Text_ShopName10"
        Me.Text_ShopName10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Text_ShopName10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName10.Style.Visible = False
        Me.Text_ShopName10.StyleName = "Caption"
        Me.Text_ShopName10.Value = "ร้าน10"
        '
        'Text_Chk10
        '
        Me.Text_Chk10.CanGrow = True
        Me.Text_Chk10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.977R), Telerik.Reporting.Drawing.Unit.Cm(1.02R))
        Me.Text_Chk10.Name = "Text_Chk10"
        Me.Text_Chk10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk10.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk10.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk10.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk10.Style.Font.Bold = False
        Me.Text_Chk10.Style.Font.Name = "Tahoma"
        Me.Text_Chk10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk10.Style.Visible = False
        Me.Text_Chk10.StyleName = "Caption"
        Me.Text_Chk10.Value = ""
        '
        'Text_ShopName11
        '
        Me.Text_ShopName11.CanGrow = True
        Me.Text_ShopName11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.449R), Telerik.Reporting.Drawing.Unit.Cm(0.974R))
        Me.Text_ShopName11.Name = "Text_ShopName11"
        Me.Text_ShopName11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Text_ShopName11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName11.Style.Visible = False
        Me.Text_ShopName11.StyleName = "Caption"
        Me.Text_ShopName11.Value = "ร้าน11"
        '
        'Text_Chk11
        '
        Me.Text_Chk11.CanGrow = True
        Me.Text_Chk11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.049R), Telerik.Reporting.Drawing.Unit.Cm(1.027R))
        Me.Text_Chk11.Name = "Text_Chk11"
        Me.Text_Chk11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk11.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk11.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk11.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk11.Style.Font.Bold = False
        Me.Text_Chk11.Style.Font.Name = "Tahoma"
        Me.Text_Chk11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk11.Style.Visible = False
        Me.Text_Chk11.StyleName = "Caption"
        Me.Text_Chk11.Value = ""
        '
        'Text_Chk12
        '
        Me.Text_Chk12.CanGrow = True
        Me.Text_Chk12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.866R), Telerik.Reporting.Drawing.Unit.Cm(1.027R))
        Me.Text_Chk12.Name = "Text_Chk12"
        Me.Text_Chk12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.326R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Text_Chk12.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Text_Chk12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Text_Chk12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_Chk12.Style.Color = System.Drawing.Color.Black
        Me.Text_Chk12.Style.Font.Bold = False
        Me.Text_Chk12.Style.Font.Name = "Tahoma"
        Me.Text_Chk12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_Chk12.Style.Visible = False
        Me.Text_Chk12.StyleName = "Caption"
        Me.Text_Chk12.Value = ""
        '
        'Text_ShopName12
        '
        Me.Text_ShopName12.CanGrow = True
        Me.Text_ShopName12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.349R), Telerik.Reporting.Drawing.Unit.Cm(0.974R))
        Me.Text_ShopName12.Name = "Text_ShopName12"
        Me.Text_ShopName12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Text_ShopName12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Text_ShopName12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Text_ShopName12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Text_ShopName12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Text_ShopName12.Style.Visible = False
        Me.Text_ShopName12.StyleName = "Caption"
        Me.Text_ShopName12.Value = "ร้าน12"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.33R), Telerik.Reporting.Drawing.Unit.Cm(1.595R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.518R), Telerik.Reporting.Drawing.Unit.Cm(0.605R))
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = "Title"
        Me.TextBox4.Value = "ขอบคุณที่เลือกใช้บริการของเรา"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(1.595R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.704R), Telerik.Reporting.Drawing.Unit.Cm(0.605R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Name = "Angsana New"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox13.Style.Font.Underline = True
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = "Title"
        Me.TextBox13.Value = "เงื่อนไขและข้อตกลงการใช้บริการ"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.249R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox16.Style.Font.Name = "Angsana New"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "1. รับประกันเครื่องภายใน 7 วัน นับตั้งแต่วันทีซื้อ กรณีเครื่องมีปัญหาจากตัวเครื่อ" &
    "ง แต่ต้องอยู่ในสภาพปกติ ไม่มีรอยขีดข่วนใดๆทั้งสิ้น"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(2.64R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.791R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox32.Style.Font.Name = "Angsana New"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "2.  ตัวเครื่องรับประกัน .................................. ปี กรณีที่มีปัญหาจาก" &
    "ตัวเครื่องเท่านั้น"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(3.523R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.791R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = "3. อุปกรณ์เสริม แบตเตอรี่ อุปกรณ์อื่นๆ รับประกัน 6 เดือน นับจากวันที่ซื้อ"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(3.08R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.098R), Telerik.Reporting.Drawing.Unit.Cm(0.442R))
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.Font.Name = "Angsana New"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox42.Style.Font.Underline = True
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = "Title"
        Me.TextBox42.Value = "ยกเว้น"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(3.083R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.909R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox43.Style.Font.Name = "Angsana New"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.StyleName = "Caption"
        Me.TextBox43.Value = "หน้าจอแตก ตกหล่น ตกน้ำ โดนความชื้น ลูกค้าซ่อมเองโดยไม่ผ่านศูนย์บริการ"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.788R), Telerik.Reporting.Drawing.Unit.Cm(3.083R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.603R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.Font.Name = "Angsana New"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox44.Style.Font.Underline = True
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = "Title"
        Me.TextBox44.Value = "ซึ่งงความเสียหายนี้จะมีค่าใช้จ่าย"
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(3.963R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.791R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox45.Style.Font.Name = "Angsana New"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.StyleName = "Caption"
        Me.TextBox45.Value = "4. ไม่สามารถเปลี่ยนเครื่อง คืนเครื่องได้ทุกกรณี"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(4.403R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.248R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox46.Style.Font.Bold = False
        Me.TextBox46.Style.Font.Name = "Angsana New"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.StyleName = "Caption"
        Me.TextBox46.Value = "5.  ท่านสามารถส่งเครื่องซ่อมได้ทุกสาขา การส่งเครื่องซ่อมในระยะการรับประกันจะใช้" &
    "เวลาดำเนินการ ประมาณ 30 วัน นับจากวันที่ส่ง"
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = True
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(4.843R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.159R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox53.Style.Font.Name = "Angsana New"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.StyleName = "Caption"
        Me.TextBox53.Value = "*** รายละเอียดการรับประกันสามารถสแกน QR โค้ดอ่านเพิ่มเติมได้      >>>>>>>>>>"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.351R), Telerik.Reporting.Drawing.Unit.Cm(5.3R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.206R), Telerik.Reporting.Drawing.Unit.Cm(0.543R))
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox60.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox60.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox60.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox60.Style.Font.Bold = True
        Me.TextBox60.Style.Font.Name = "Angsana New"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.StyleName = "Caption"
        Me.TextBox60.Value = "บริการจบครบในจุดเดียวทุกค่าย ย้ายค่าย ทำซิมใหม่เบอร์เดิม เปลี่ยนขนาดซิมการ์ด ช" &
    "ำระบิลรายเดือน เครื่องพร้อมโปร เครื่องราคาพิเศษ"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = True
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.515R), Telerik.Reporting.Drawing.Unit.Cm(5.843R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.485R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Name = "Angsana New"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.StyleName = "Caption"
        Me.TextBox61.Value = "*หมายเหตุของแถม "
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = True
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.068R), Telerik.Reporting.Drawing.Unit.Cm(5.843R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox62.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox62.Style.Font.Name = "Angsana New"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox62.StyleName = "Caption"
        Me.TextBox62.Value = "1."
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = True
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(5.843R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox63.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox63.Style.Font.Name = "Angsana New"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox63.StyleName = "Caption"
        Me.TextBox63.Value = "2."
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.769R), Telerik.Reporting.Drawing.Unit.Cm(5.845R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.Font.Name = "Angsana New"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox64.StyleName = "Caption"
        Me.TextBox64.Value = "3."
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(6.415R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.Font.Name = "Angsana New"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox65.StyleName = "Caption"
        Me.TextBox65.Value = "6."
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = True
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(6.415R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox66.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox66.Style.Font.Name = "Angsana New"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.StyleName = "Caption"
        Me.TextBox66.Value = "5"
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = True
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.061R), Telerik.Reporting.Drawing.Unit.Cm(6.415R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox67.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox67.Style.Font.Name = "Angsana New"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox67.StyleName = "Caption"
        Me.TextBox67.Value = "4."
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = True
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.515R), Telerik.Reporting.Drawing.Unit.Cm(7.043R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.753R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox68.Style.Font.Name = "Angsana New"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox68.StyleName = "Caption"
        Me.TextBox68.Value = resources.GetString("TextBox68.Value")
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.reportHeader.Name = "reportHeader"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(6.258R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox30, Me.TextBox15, Me.TextBox41, Me.TextBox40, Me.TextBox39, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox59, Me.TextBox58, Me.TextBox57, Me.TextBox56, Me.Txt_T_Price_Next_Vat, Me.TextBox52, Me.TextBox51, Me.TextBox50, Me.TextBox49, Me.TextBox48, Me.TextBox36, Me.Txt_Bath_Thai, Me.TextBox3, Me.txt_Notification_bil_sale})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.reportFooter.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(0.16R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.799R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox31.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox31.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Name = "Tahoma"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "  ยอดรวมสุทธิ "
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.303R), Telerik.Reporting.Drawing.Unit.Cm(0.16R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.702R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox30.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox30.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox30.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "= SUM(Fields.BilS_Qty_Out)"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.16R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.56R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= Fields.Bil_T_PriceS"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.515R), Telerik.Reporting.Drawing.Unit.Cm(3.96R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.679R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "ลูกค้า"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.8R), Telerik.Reporting.Drawing.Unit.Cm(3.96R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.486R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "ผู้รับเงิน"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.842R), Telerik.Reporting.Drawing.Unit.Cm(4.457R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.StyleName = "Data"
        Me.TextBox39.Value = "= ""( "" + Fields.DL_Name+"" )"""
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.842R), Telerik.Reporting.Drawing.Unit.Cm(4.955R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.Bil_DateTH"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.194R), Telerik.Reporting.Drawing.Unit.Cm(3.96R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = ""
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.303R), Telerik.Reporting.Drawing.Unit.Cm(3.951R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.042R), Telerik.Reporting.Drawing.Unit.Cm(4.946R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.495R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "= Fields.Bil_DateTH"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.042R), Telerik.Reporting.Drawing.Unit.Cm(4.449R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.495R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= ""( "" +Fields.Bil_EM2+"" )"""
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(2.881R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "ราคารวมภาษีมูลค่าเพิ่ม :"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(2.35R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Name = "Tahoma"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.StyleName = "Data"
        Me.TextBox58.Value = "ภาษีมูลค่าเพิ่ม 7 % :"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.82R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Name = "Tahoma"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox57.StyleName = "Data"
        Me.TextBox57.Value = "ราคาก่อนภาษีมูลค่าเพิ่ม :"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.29R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Name = "Tahoma"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox56.StyleName = "Data"
        Me.TextBox56.Value = "ราคาหลังส่วนลด :"
        '
        'Txt_T_Price_Next_Vat
        '
        Me.Txt_T_Price_Next_Vat.CanGrow = True
        Me.Txt_T_Price_Next_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_Price_Next_Vat.Format = "{0:N2}"
        Me.Txt_T_Price_Next_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(2.881R))
        Me.Txt_T_Price_Next_Vat.Name = "Txt_T_Price_Next_Vat"
        Me.Txt_T_Price_Next_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.56R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.Txt_T_Price_Next_Vat.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price_Next_Vat.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price_Next_Vat.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price_Next_Vat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price_Next_Vat.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_Price_Next_Vat.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_Price_Next_Vat.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_Price_Next_Vat.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Txt_T_Price_Next_Vat.Style.Color = System.Drawing.Color.Black
        Me.Txt_T_Price_Next_Vat.Style.Font.Bold = True
        Me.Txt_T_Price_Next_Vat.Style.Font.Name = "Tahoma"
        Me.Txt_T_Price_Next_Vat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_T_Price_Next_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_T_Price_Next_Vat.StyleName = "Data"
        Me.Txt_T_Price_Next_Vat.Value = "= Fields.Bil_T_PriceSNext_Vat"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(2.35R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.56R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox52.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox52.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox52.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Bold = False
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.StyleName = "Data"
        Me.TextBox52.Value = "= Fields.Bil_Vat"
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox51.Format = "{0:N2}"
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(1.82R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.56R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox51.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox51.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox51.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.Font.Name = "Tahoma"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.StyleName = "Data"
        Me.TextBox51.Value = "= Fields.Bil_T_PriceSExvat"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox50.Format = "{0:N2}"
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(1.29R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.56R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= Fields.Bil_T_PriceSNext"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox49.Format = "{0:N2}"
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.76R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.56R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox49.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox49.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox49.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "= Fields.Bil_Discount"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.76R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Bold = False
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "ส่วนลด :"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.066R), Telerik.Reporting.Drawing.Unit.Cm(0.159R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.333R), Telerik.Reporting.Drawing.Unit.Cm(0.53R))
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox36.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox36.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Data"
        Me.TextBox36.Value = "       รวมราคา :"
        '
        'Txt_Bath_Thai
        '
        Me.Txt_Bath_Thai.CanGrow = True
        Me.Txt_Bath_Thai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(1.29R))
        Me.Txt_Bath_Thai.Name = "Txt_Bath_Thai"
        Me.Txt_Bath_Thai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.399R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.Txt_Bath_Thai.Style.Color = System.Drawing.Color.Black
        Me.Txt_Bath_Thai.Style.Font.Bold = True
        Me.Txt_Bath_Thai.Style.Font.Name = "Tahoma"
        Me.Txt_Bath_Thai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Bath_Thai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Bath_Thai.StyleName = "Data"
        Me.Txt_Bath_Thai.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(1.896R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.399R), Telerik.Reporting.Drawing.Unit.Cm(0.985R))
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "= 'หมายเหตุ : ' + Fields.Bil_Remark"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.45R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtSerialLine})
        Me.detail.Name = "detail"
        Me.detail.KeepTogether = False
        Me.detail.Bindings.Add(New Telerik.Reporting.Binding("Visible", "=Fields.Print_Has_Serial"))
        '
        'itemPrintHeader
        '
        Me.itemPrintHeader.Name = "itemPrintHeader"
        Me.itemPrintHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.635R)
        Me.itemPrintHeader.KeepTogether = True
        Me.itemPrintHeader.PrintOnEveryPage = False
        Me.itemPrintHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.Txt_Price, Me.TextBox29, Me.Txt_T_Price, Me.p_IDDataTextBox, Me.TextBox35})
        '
        'itemPrintFooter
        '
        Me.itemPrintFooter.Name = "itemPrintFooter"
        Me.itemPrintFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.itemPrintFooter.Visible = False
        '
        'serialPrintHeader
        '
        Me.serialPrintHeader.Name = "serialPrintHeader"
        Me.serialPrintHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.serialPrintHeader.PrintOnEveryPage = False
        Me.serialPrintHeader.Visible = False
        Me.serialPrintHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtSerialCaption})
        '
        'serialPrintFooter
        '
        Me.serialPrintFooter.Name = "serialPrintFooter"
        Me.serialPrintFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.serialPrintFooter.Visible = False
        '
        'TxtSerialCaption
        '
        Me.TxtSerialCaption.Name = "TxtSerialCaption"
        Me.TxtSerialCaption.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TxtSerialCaption.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TxtSerialCaption.CanGrow = True
        Me.TxtSerialCaption.Style.Font.Name = "Tahoma"
        Me.TxtSerialCaption.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.5R)
        Me.TxtSerialCaption.Style.Color = System.Drawing.Color.DarkSlateGray
        Me.TxtSerialCaption.Value = "Serial:"
        '
        'TxtSerialLine
        '
        Me.TxtSerialLine.Name = "TxtSerialLine"
        Me.TxtSerialLine.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TxtSerialLine.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TxtSerialLine.CanGrow = True
        Me.TxtSerialLine.CanShrink = True
        Me.TxtSerialLine.Style.Font.Name = "Tahoma"
        Me.TxtSerialLine.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TxtSerialLine.Style.Color = System.Drawing.Color.DarkSlateGray
        Me.TxtSerialLine.Value = "=Fields.Print_Serial_Line"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.103R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Name = "Tahoma"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "=Fields.P_Name"
        '
        'Txt_Price
        '
        Me.Txt_Price.CanGrow = True
        Me.Txt_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price.Format = "{0:N2}"
        Me.Txt_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.969R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.431R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.Txt_Price.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Price.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Price.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Price.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_Price.Style.Font.Name = "Tahoma"
        Me.Txt_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price.StyleName = "Data"
        Me.Txt_Price.Value = "= Fields.BilS_PriceS"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.303R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.666R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "=Sum(Fields.BilS_Qty_Out)"
        '
        'Txt_T_Price
        '
        Me.Txt_T_Price.CanGrow = True
        Me.Txt_T_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_Price.Format = "{0:N2}"
        Me.Txt_T_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Txt_T_Price.Name = "Txt_T_Price"
        Me.Txt_T_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.557R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.Txt_T_Price.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_Price.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_T_Price.Style.Font.Name = "Tahoma"
        Me.Txt_T_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_T_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_T_Price.StyleName = "Data"
        Me.Txt_T_Price.Value = "=Sum(Fields.Print_Line_Total)"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.p_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDDataTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.p_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "= Fields.BilS_Prd_ID"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox35.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=Fields.Print_Item_Number"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DBSMPAphone"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'PictureBox2_QR
        '
        Me.PictureBox2_QR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.391R), Telerik.Reporting.Drawing.Unit.Cm(2.64R))
        Me.PictureBox2_QR.Name = "PictureBox2_QR"
        Me.PictureBox2_QR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.457R), Telerik.Reporting.Drawing.Unit.Cm(1.763R))
        Me.PictureBox2_QR.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_Notification_bil_sale
        '
        Me.txt_Notification_bil_sale.CanGrow = True
        Me.txt_Notification_bil_sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(2.881R))
        Me.txt_Notification_bil_sale.Name = "txt_Notification_bil_sale"
        Me.txt_Notification_bil_sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.399R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.txt_Notification_bil_sale.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Notification_bil_sale.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_Notification_bil_sale.Style.Color = System.Drawing.Color.Red
        Me.txt_Notification_bil_sale.Style.Font.Bold = True
        Me.txt_Notification_bil_sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Notification_bil_sale.Style.Font.Underline = True
        Me.txt_Notification_bil_sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Notification_bil_sale.Style.Visible = False
        Me.txt_Notification_bil_sale.StyleName = "Caption"
        Me.txt_Notification_bil_sale.Value = "กรุณาตรวจสอบรายการในบิลอีกครั้ง"
        '
        'Report_Print_Preview_IV
        '
        Me.DataSource = Me.SqlDataSource1
        group9.GroupFooter = Me.labelsGroupFooterSection
        group9.GroupHeader = Me.labelsGroupHeaderSection
        group9.Name = "labelsGroup"
        group10.Name = "itemPrintGroup"
        group10.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Print_Item_Key"))
        group10.GroupHeader = Me.itemPrintHeader
        group10.GroupFooter = Me.itemPrintFooter
        group10.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group11.Name = "serialPrintGroup"
        group11.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Print_Item_Key"))
        group11.GroupHeader = Me.serialPrintHeader
        group11.GroupFooter = Me.serialPrintFooter
        group11.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group9, group10, group11})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.itemPrintHeader, Me.itemPrintFooter, Me.serialPrintHeader, Me.serialPrintFooter, Me.detail})
        Me.Name = "Report_Print_Preview_IV"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule15.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule15.Style.Color = System.Drawing.Color.Black
        styleRule15.Style.Font.Bold = True
        styleRule15.Style.Font.Italic = False
        styleRule15.Style.Font.Name = "Tahoma"
        styleRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18)
        styleRule15.Style.Font.Strikeout = False
        styleRule15.Style.Font.Underline = False
        styleRule16.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule16.Style.Color = System.Drawing.Color.Black
        styleRule16.Style.Font.Name = "Tahoma"
        styleRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        styleRule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule17.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule17.Style.Font.Name = "Tahoma"
        styleRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        styleRule17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule18.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule18.Style.Font.Name = "Tahoma"
        styleRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        styleRule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule15, styleRule16, styleRule17, styleRule18})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
