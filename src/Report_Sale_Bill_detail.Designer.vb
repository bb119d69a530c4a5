Imports Telerik.Reporting.Drawing

Partial Class Report_Sale_Bill_detail
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Sale_Bill_detail))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As StyleRule = New StyleRule()
        Dim StyleRule2 As StyleRule = New StyleRule()
        Dim StyleRule3 As StyleRule = New StyleRule()
        Dim StyleRule4 As StyleRule = New StyleRule()
        Dim StyleRule5 As StyleRule = New StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.sA_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.sA_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.car_ModelCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.car_MileCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.sA_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.car_RegNoCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cus_Name_LastCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.sA_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.receipet_DateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Title = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.txt_total_discout = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txt_total_ex_vat = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txt_total_s_vat = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txt_grand_total = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.sA_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.car_ModelDataTextBox = New Telerik.Reporting.TextBox()
        Me.car_RegNoDataTextBox = New Telerik.Reporting.TextBox()
        Me.cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.sA_Total_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.sA_Discou_BillDataTextBox = New Telerik.Reporting.TextBox()
        Me.sA_Total_SaleDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Unit.Cm(0.2R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'sA_IDGroupFooterSection
        '
        Me.sA_IDGroupFooterSection.Height = Unit.Cm(3.2R)
        Me.sA_IDGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox10, Me.TextBox13, Me.TextBox12, Me.TextBox15, Me.TextBox14, Me.TextBox17, Me.TextBox16, Me.TextBox19, Me.TextBox18, Me.TextBox30})
        Me.sA_IDGroupFooterSection.Name = "sA_IDGroupFooterSection"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.TextBox11.Style.BorderColor.Default = Color.Gray
        Me.TextBox11.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= SUM(Fields.Total_Prd_SaleNex)"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox10.Style.BorderColor.Default = Color.Gray
        Me.TextBox10.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "รวมราคา :"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(0.6R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.TextBox13.Style.BorderColor.Default = Color.Gray
        Me.TextBox13.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox13.Style.Color = Color.Red
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.SA_Discount + Fields.SA_Discou_Bill"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New PointU(Unit.Cm(13.25R), Unit.Cm(0.6R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(3.983R), Unit.Cm(0.6R))
        Me.TextBox12.Style.BorderColor.Default = Color.Gray
        Me.TextBox12.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "ส่วนลดรายการ+ท้ายบิล :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(1.2R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.TextBox15.Style.BorderColor.Default = Color.Gray
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= Fields.SaleEx_Vat"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(1.2R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox14.Style.BorderColor.Default = Color.Gray
        Me.TextBox14.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "รวมราคาก่อนภาษี :"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(1.801R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.TextBox17.Style.BorderColor.Default = Color.Gray
        Me.TextBox17.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "= Fields.S_Vat"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(1.801R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox16.Style.BorderColor.Default = Color.Gray
        Me.TextBox16.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "ภาษีมูลค่าเพิ่ม :"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(2.401R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.TextBox19.Style.BorderColor.Default = Color.Gray
        Me.TextBox19.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox19.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox19.Style.Color = Color.Navy
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.S_Vat + Fields.SaleEx_Vat"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(2.401R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox18.Style.BorderColor.Default = Color.Gray
        Me.TextBox18.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox18.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "รวมราคาสุทธิ :"
        '
        'sA_IDGroupHeaderSection
        '
        Me.sA_IDGroupHeaderSection.Height = Unit.Cm(3.4R)
        Me.sA_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox42, Me.TextBox48, Me.TextBox22, Me.TextBox23, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox7, Me.TextBox6, Me.TextBox9, Me.TextBox8, Me.Panel1, Me.TextBox21, Me.TextBox26})
        Me.sA_IDGroupHeaderSection.Name = "sA_IDGroupHeaderSection"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(0.2R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(5.8R), Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.SA_ID"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New PointU(Unit.Cm(9.8R), Unit.Cm(0.916R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New SizeU(Unit.Cm(10.041R), Unit.Cm(0.484R))
        Me.TextBox42.StyleName = "Data"
        Me.TextBox42.Value = "= Fields.Cus_ID +""   ""+ Fields.Cus_Name_Last"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New PointU(Unit.Cm(8.017R), Unit.Cm(0.916R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Cm(1.783R), Unit.Cm(0.484R))
        Me.TextBox48.Style.Font.Bold = False
        Me.TextBox48.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox48.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox48.StyleName = "Caption"
        Me.TextBox48.Value = "ลูกค้า :"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New PointU(Unit.Cm(8.017R), Unit.Cm(1.4R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(1.783R), Unit.Cm(0.5R))
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox22.StyleName = "Caption"
        Me.TextBox22.Value = "ที่อยู่ :"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New PointU(Unit.Cm(9.8R), Unit.Cm(1.416R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(10.041R), Unit.Cm(0.484R))
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "= Fields.Cus_Address +""   ""+ Fields.Cus_Address2+""  โทร  : ""+ Fields.Cus_Phone"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New PointU(Unit.Cm(0.717R), Unit.Cm(0.2R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(1.283R), Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "เลขที่ :"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New PointU(Unit.Cm(0.053R), Unit.Cm(0.8R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(1.947R), Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "วันที่บริการ :"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(0.8R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(5.8R), Unit.Cm(0.6R))
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.FT_DateTH"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New PointU(Unit.Cm(0.717R), Unit.Cm(1.414R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(1.283R), Unit.Cm(0.586R))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "รุ่นรถ :"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(1.4R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(5.8R), Unit.Cm(0.6R))
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.Car_Model"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New PointU(Unit.Cm(0.053R), Unit.Cm(2.001R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(1.947R), Unit.Cm(0.6R))
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "ทะเบียนรถ :"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(2.001R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(5.8R), Unit.Cm(0.6R))
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.Car_RegNo"
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.car_ModelCaptionTextBox, Me.car_MileCaptionTextBox, Me.sA_QtyCaptionTextBox, Me.car_RegNoCaptionTextBox, Me.cus_Name_LastCaptionTextBox, Me.sA_IDCaptionTextBox, Me.receipet_DateTHCaptionTextBox})
        Me.Panel1.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.7R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New SizeU(Unit.Cm(20.0R), Unit.Cm(0.7R))
        '
        'car_ModelCaptionTextBox
        '
        Me.car_ModelCaptionTextBox.CanGrow = True
        Me.car_ModelCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_ModelCaptionTextBox.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.car_ModelCaptionTextBox.Name = "car_ModelCaptionTextBox"
        Me.car_ModelCaptionTextBox.Size = New SizeU(Unit.Cm(1.5R), Unit.Cm(0.7R))
        Me.car_ModelCaptionTextBox.Style.BackgroundColor = Color.White
        Me.car_ModelCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.car_ModelCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.car_ModelCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.car_ModelCaptionTextBox.Style.Font.Bold = True
        Me.car_ModelCaptionTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.car_ModelCaptionTextBox.StyleName = "Caption"
        Me.car_ModelCaptionTextBox.Value = "ลำดับ"
        '
        'car_MileCaptionTextBox
        '
        Me.car_MileCaptionTextBox.CanGrow = True
        Me.car_MileCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_MileCaptionTextBox.Location = New PointU(Unit.Cm(1.5R), Unit.Cm(0R))
        Me.car_MileCaptionTextBox.Name = "car_MileCaptionTextBox"
        Me.car_MileCaptionTextBox.Size = New SizeU(Unit.Cm(3.117R), Unit.Cm(0.7R))
        Me.car_MileCaptionTextBox.Style.BackgroundColor = Color.White
        Me.car_MileCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.car_MileCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.car_MileCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.car_MileCaptionTextBox.Style.Font.Bold = True
        Me.car_MileCaptionTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.car_MileCaptionTextBox.StyleName = "Caption"
        Me.car_MileCaptionTextBox.Value = "รหัสสินค้า"
        '
        'sA_QtyCaptionTextBox
        '
        Me.sA_QtyCaptionTextBox.CanGrow = True
        Me.sA_QtyCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_QtyCaptionTextBox.Location = New PointU(Unit.Cm(4.617R), Unit.Cm(0R))
        Me.sA_QtyCaptionTextBox.Name = "sA_QtyCaptionTextBox"
        Me.sA_QtyCaptionTextBox.Size = New SizeU(Unit.Cm(6.483R), Unit.Cm(0.7R))
        Me.sA_QtyCaptionTextBox.Style.BackgroundColor = Color.White
        Me.sA_QtyCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.sA_QtyCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.sA_QtyCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.sA_QtyCaptionTextBox.Style.Font.Bold = True
        Me.sA_QtyCaptionTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.sA_QtyCaptionTextBox.StyleName = "Caption"
        Me.sA_QtyCaptionTextBox.Value = "รายการ"
        '
        'car_RegNoCaptionTextBox
        '
        Me.car_RegNoCaptionTextBox.CanGrow = True
        Me.car_RegNoCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_RegNoCaptionTextBox.Location = New PointU(Unit.Cm(11.1R), Unit.Cm(0R))
        Me.car_RegNoCaptionTextBox.Name = "car_RegNoCaptionTextBox"
        Me.car_RegNoCaptionTextBox.Size = New SizeU(Unit.Cm(1.5R), Unit.Cm(0.7R))
        Me.car_RegNoCaptionTextBox.Style.BackgroundColor = Color.White
        Me.car_RegNoCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.car_RegNoCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.car_RegNoCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.car_RegNoCaptionTextBox.Style.Font.Bold = True
        Me.car_RegNoCaptionTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.car_RegNoCaptionTextBox.StyleName = "Caption"
        Me.car_RegNoCaptionTextBox.Value = "จำนวน"
        '
        'cus_Name_LastCaptionTextBox
        '
        Me.cus_Name_LastCaptionTextBox.CanGrow = True
        Me.cus_Name_LastCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.cus_Name_LastCaptionTextBox.Location = New PointU(Unit.Cm(12.6R), Unit.Cm(0R))
        Me.cus_Name_LastCaptionTextBox.Name = "cus_Name_LastCaptionTextBox"
        Me.cus_Name_LastCaptionTextBox.Size = New SizeU(Unit.Cm(2.45R), Unit.Cm(0.7R))
        Me.cus_Name_LastCaptionTextBox.Style.BackgroundColor = Color.White
        Me.cus_Name_LastCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.cus_Name_LastCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.cus_Name_LastCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.cus_Name_LastCaptionTextBox.Style.Font.Bold = True
        Me.cus_Name_LastCaptionTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.cus_Name_LastCaptionTextBox.StyleName = "Caption"
        Me.cus_Name_LastCaptionTextBox.Value = "รวมราคา"
        '
        'sA_IDCaptionTextBox
        '
        Me.sA_IDCaptionTextBox.CanGrow = True
        Me.sA_IDCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_IDCaptionTextBox.Location = New PointU(Unit.Cm(15.05R), Unit.Cm(0R))
        Me.sA_IDCaptionTextBox.Name = "sA_IDCaptionTextBox"
        Me.sA_IDCaptionTextBox.Size = New SizeU(Unit.Cm(2.033R), Unit.Cm(0.7R))
        Me.sA_IDCaptionTextBox.Style.BackgroundColor = Color.White
        Me.sA_IDCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.sA_IDCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.sA_IDCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.sA_IDCaptionTextBox.Style.Font.Bold = True
        Me.sA_IDCaptionTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.sA_IDCaptionTextBox.StyleName = "Caption"
        Me.sA_IDCaptionTextBox.Value = "ส่วนลด"
        '
        'receipet_DateTHCaptionTextBox
        '
        Me.receipet_DateTHCaptionTextBox.CanGrow = True
        Me.receipet_DateTHCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.receipet_DateTHCaptionTextBox.Location = New PointU(Unit.Cm(17.083R), Unit.Cm(0R))
        Me.receipet_DateTHCaptionTextBox.Name = "receipet_DateTHCaptionTextBox"
        Me.receipet_DateTHCaptionTextBox.Size = New SizeU(Unit.Cm(2.9R), Unit.Cm(0.7R))
        Me.receipet_DateTHCaptionTextBox.Style.BackgroundColor = Color.White
        Me.receipet_DateTHCaptionTextBox.Style.BorderColor.Default = Color.Silver
        Me.receipet_DateTHCaptionTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.receipet_DateTHCaptionTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.receipet_DateTHCaptionTextBox.Style.Font.Bold = True
        Me.receipet_DateTHCaptionTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.receipet_DateTHCaptionTextBox.StyleName = "Caption"
        Me.receipet_DateTHCaptionTextBox.Value = "รวมราคาสุทธิ"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New PointU(Unit.Cm(9.8R), Unit.Cm(0.2R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(5.8R), Unit.Cm(0.6R))
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "= Fields.SA_Status"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New PointU(Unit.Cm(7.8R), Unit.Cm(0.2R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.6R))
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = "สถานะบิล :"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseCar"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Unit.Cm(0.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox32, Me.txt_Date1, Me.txt_Date2, Me.TextBox34, Me.TextBox33, Me.TextBox2, Me.TextBox24})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New PointU(Unit.Cm(0.053R), Unit.Cm(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Cm(1.147R), Unit.Cm(0.462R))
        Me.TextBox31.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "จากวันที่"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New PointU(Unit.Cm(3.542R), Unit.Cm(0R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(1.075R), Unit.Cm(0.462R))
        Me.TextBox32.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ถึงวันที่"
        '
        'txt_Date1
        '
        Me.txt_Date1.CanGrow = True
        Me.txt_Date1.Location = New PointU(Unit.Cm(1.2R), Unit.Cm(0R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New SizeU(Unit.Cm(2.342R), Unit.Cm(0.462R))
        Me.txt_Date1.Style.TextAlign = HorizontalAlign.Center
        Me.txt_Date1.StyleName = "Data"
        Me.txt_Date1.Value = ""
        '
        'txt_Date2
        '
        Me.txt_Date2.CanGrow = True
        Me.txt_Date2.Location = New PointU(Unit.Cm(4.618R), Unit.Cm(0R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New SizeU(Unit.Cm(2.342R), Unit.Cm(0.462R))
        Me.txt_Date2.Style.TextAlign = HorizontalAlign.Center
        Me.txt_Date2.StyleName = "Data"
        Me.txt_Date2.Value = ""
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New PointU(Unit.Cm(18.997R), Unit.Cm(0.01R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Cm(0.149R), Unit.Cm(0.488R))
        Me.TextBox34.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New PointU(Unit.Cm(19.209R), Unit.Cm(0.01R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Cm(0.632R), Unit.Cm(0.471R))
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox2
        '
        Me.TextBox2.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox2.Location = New PointU(Unit.Cm(18.389R), Unit.Cm(0.036R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(0.552R), Unit.Cm(0.471R))
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.StyleName = "PageInfo"
        Me.TextBox2.Value = "=PageNumber"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(0.036R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(0.999R), Unit.Cm(0.462R))
        Me.TextBox24.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Unit.Cm(0.353R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Unit.Cm(0.9R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Title
        '
        Me.Txt_Title.Location = New PointU(Unit.Cm(6.6R), Unit.Cm(0R))
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.Size = New SizeU(Unit.Cm(8.0R), Unit.Cm(0.694R))
        Me.Txt_Title.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.Txt_Title.Style.Font.Size = Unit.Point(15.0R)
        Me.Txt_Title.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Title.StyleName = "Title"
        Me.Txt_Title.Value = "รายงานรายละเอียดบิลเข้าบริการ"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Unit.Cm(3.468R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox35, Me.txt_total_discout, Me.TextBox29, Me.txt_total_ex_vat, Me.TextBox27, Me.txt_total_s_vat, Me.TextBox25, Me.txt_grand_total, Me.TextBox20, Me.TextBox37, Me.TextBox28})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderColor.Top = Color.Gray
        Me.reportFooter.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.reportFooter.Style.BorderStyle.Top = BorderType.Dashed
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(0.267R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.TextBox36.Style.BorderColor.Default = Color.Gray
        Me.TextBox36.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox36.StyleName = "Data"
        Me.TextBox36.Value = "= SUM(Fields.Total_Prd_SaleNex)"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(0.267R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox35.Style.BorderColor.Default = Color.Gray
        Me.TextBox35.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox35.StyleName = "Caption"
        Me.TextBox35.Value = "รวมราคา :"
        '
        'txt_total_discout
        '
        Me.txt_total_discout.CanGrow = True
        Me.txt_total_discout.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_discout.Format = "{0:N2}"
        Me.txt_total_discout.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(0.867R))
        Me.txt_total_discout.Name = "txt_total_discout"
        Me.txt_total_discout.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.txt_total_discout.Style.BorderColor.Default = Color.Gray
        Me.txt_total_discout.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txt_total_discout.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.txt_total_discout.Style.Color = Color.Red
        Me.txt_total_discout.Style.TextAlign = HorizontalAlign.Right
        Me.txt_total_discout.StyleName = "Data"
        Me.txt_total_discout.Value = "= Fields.SA_Discount + Fields.SA_Discou_Bill"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New PointU(Unit.Cm(13.25R), Unit.Cm(0.867R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(3.983R), Unit.Cm(0.6R))
        Me.TextBox29.Style.BorderColor.Default = Color.Gray
        Me.TextBox29.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox29.StyleName = "Caption"
        Me.TextBox29.Value = "ส่วนลดรายการ+ท้ายบิล :"
        '
        'txt_total_ex_vat
        '
        Me.txt_total_ex_vat.CanGrow = True
        Me.txt_total_ex_vat.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_ex_vat.Format = "{0:N2}"
        Me.txt_total_ex_vat.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(1.467R))
        Me.txt_total_ex_vat.Name = "txt_total_ex_vat"
        Me.txt_total_ex_vat.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.txt_total_ex_vat.Style.BorderColor.Default = Color.Gray
        Me.txt_total_ex_vat.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txt_total_ex_vat.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.txt_total_ex_vat.Style.TextAlign = HorizontalAlign.Right
        Me.txt_total_ex_vat.StyleName = "Data"
        Me.txt_total_ex_vat.Value = "= Fields.SaleEx_Vat"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(1.467R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox27.Style.BorderColor.Default = Color.Gray
        Me.TextBox27.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "รวมราคาก่อนภาษี :"
        '
        'txt_total_s_vat
        '
        Me.txt_total_s_vat.CanGrow = True
        Me.txt_total_s_vat.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_s_vat.Format = "{0:N2}"
        Me.txt_total_s_vat.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(2.068R))
        Me.txt_total_s_vat.Name = "txt_total_s_vat"
        Me.txt_total_s_vat.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.txt_total_s_vat.Style.BorderColor.Default = Color.Gray
        Me.txt_total_s_vat.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txt_total_s_vat.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.txt_total_s_vat.Style.TextAlign = HorizontalAlign.Right
        Me.txt_total_s_vat.StyleName = "Data"
        Me.txt_total_s_vat.Value = "= Fields.S_Vat"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(2.068R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox25.Style.BorderColor.Default = Color.Gray
        Me.TextBox25.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "ภาษีมูลค่าเพิ่ม :"
        '
        'txt_grand_total
        '
        Me.txt_grand_total.CanGrow = True
        Me.txt_grand_total.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_grand_total.Format = "{0:N2}"
        Me.txt_grand_total.Location = New PointU(Unit.Cm(17.247R), Unit.Cm(2.668R))
        Me.txt_grand_total.Name = "txt_grand_total"
        Me.txt_grand_total.Size = New SizeU(Unit.Cm(2.735R), Unit.Cm(0.6R))
        Me.txt_grand_total.Style.BorderColor.Default = Color.Gray
        Me.txt_grand_total.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.txt_grand_total.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.txt_grand_total.Style.Color = Color.Navy
        Me.txt_grand_total.Style.TextAlign = HorizontalAlign.Right
        Me.txt_grand_total.StyleName = "Data"
        Me.txt_grand_total.Value = "= Fields.S_Vat + Fields.SaleEx_Vat"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New PointU(Unit.Cm(14.15R), Unit.Cm(2.668R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(3.083R), Unit.Cm(0.6R))
        Me.TextBox20.Style.BorderColor.Default = Color.Gray
        Me.TextBox20.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox20.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "รวมราคาสุทธิ :"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New PointU(Unit.Cm(7.6R), Unit.Cm(0.197R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Cm(4.5R), Unit.Cm(0.6R))
        Me.TextBox37.Style.BorderColor.Default = Color.Gray
        Me.TextBox37.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox37.Style.BorderWidth.Bottom = Unit.Point(1.0R)
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "ยอดรวมสุทธิ"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New PointU(Unit.Cm(0.053R), Unit.Cm(2.654R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(8.847R), Unit.Cm(0.6R))
        Me.TextBox28.Style.Color = Color.Red
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox28.StyleName = "Caption"
        Me.TextBox28.Value = "**รายงานนี้จะแสดงบิลขาย-บริการ ทุกสถานะ **"
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.sA_IDDataTextBox, Me.car_ModelDataTextBox, Me.car_RegNoDataTextBox, Me.cus_Name_LastDataTextBox, Me.sA_Total_SaleNexDataTextBox, Me.sA_Discou_BillDataTextBox, Me.sA_Total_SaleDataTextBox})
        Me.detail.Name = "detail"
        '
        'sA_IDDataTextBox
        '
        Me.sA_IDDataTextBox.CanGrow = True
        Me.sA_IDDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_IDDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_IDDataTextBox.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.sA_IDDataTextBox.Name = "sA_IDDataTextBox"
        Me.sA_IDDataTextBox.Size = New SizeU(Unit.Cm(1.5R), Unit.Cm(0.6R))
        Me.sA_IDDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.sA_IDDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.sA_IDDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.sA_IDDataTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.sA_IDDataTextBox.StyleName = "Data"
        Me.sA_IDDataTextBox.Value = "=RowNumber()"
        '
        'car_ModelDataTextBox
        '
        Me.car_ModelDataTextBox.CanGrow = True
        Me.car_ModelDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_ModelDataTextBox.Location = New PointU(Unit.Cm(1.5R), Unit.Cm(0R))
        Me.car_ModelDataTextBox.Name = "car_ModelDataTextBox"
        Me.car_ModelDataTextBox.Size = New SizeU(Unit.Cm(3.117R), Unit.Cm(0.6R))
        Me.car_ModelDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.car_ModelDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.car_ModelDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.car_ModelDataTextBox.StyleName = "Data"
        Me.car_ModelDataTextBox.Value = "= Fields.Prd_ID"
        '
        'car_RegNoDataTextBox
        '
        Me.car_RegNoDataTextBox.CanGrow = True
        Me.car_RegNoDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_RegNoDataTextBox.Location = New PointU(Unit.Cm(4.617R), Unit.Cm(0R))
        Me.car_RegNoDataTextBox.Name = "car_RegNoDataTextBox"
        Me.car_RegNoDataTextBox.Size = New SizeU(Unit.Cm(6.483R), Unit.Cm(0.6R))
        Me.car_RegNoDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.car_RegNoDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.car_RegNoDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.car_RegNoDataTextBox.Style.TextAlign = HorizontalAlign.Left
        Me.car_RegNoDataTextBox.StyleName = "Data"
        Me.car_RegNoDataTextBox.Value = "= Fields.Prd_Name"
        '
        'cus_Name_LastDataTextBox
        '
        Me.cus_Name_LastDataTextBox.CanGrow = True
        Me.cus_Name_LastDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.cus_Name_LastDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.cus_Name_LastDataTextBox.Location = New PointU(Unit.Cm(11.1R), Unit.Cm(0R))
        Me.cus_Name_LastDataTextBox.Name = "cus_Name_LastDataTextBox"
        Me.cus_Name_LastDataTextBox.Size = New SizeU(Unit.Cm(1.5R), Unit.Cm(0.6R))
        Me.cus_Name_LastDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.cus_Name_LastDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.cus_Name_LastDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.cus_Name_LastDataTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.cus_Name_LastDataTextBox.StyleName = "Data"
        Me.cus_Name_LastDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'sA_Total_SaleNexDataTextBox
        '
        Me.sA_Total_SaleNexDataTextBox.CanGrow = True
        Me.sA_Total_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_Total_SaleNexDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_Total_SaleNexDataTextBox.Format = "{0:N2}"
        Me.sA_Total_SaleNexDataTextBox.Location = New PointU(Unit.Cm(12.6R), Unit.Cm(0R))
        Me.sA_Total_SaleNexDataTextBox.Name = "sA_Total_SaleNexDataTextBox"
        Me.sA_Total_SaleNexDataTextBox.Size = New SizeU(Unit.Cm(2.45R), Unit.Cm(0.6R))
        Me.sA_Total_SaleNexDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.sA_Total_SaleNexDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.sA_Total_SaleNexDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.sA_Total_SaleNexDataTextBox.Style.Color = Color.Black
        Me.sA_Total_SaleNexDataTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.sA_Total_SaleNexDataTextBox.StyleName = "Data"
        Me.sA_Total_SaleNexDataTextBox.Value = "= Fields.Prd_Sale"
        '
        'sA_Discou_BillDataTextBox
        '
        Me.sA_Discou_BillDataTextBox.CanGrow = True
        Me.sA_Discou_BillDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_Discou_BillDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_Discou_BillDataTextBox.Format = "{0:N2}"
        Me.sA_Discou_BillDataTextBox.Location = New PointU(Unit.Cm(15.05R), Unit.Cm(0R))
        Me.sA_Discou_BillDataTextBox.Name = "sA_Discou_BillDataTextBox"
        Me.sA_Discou_BillDataTextBox.Size = New SizeU(Unit.Cm(2.033R), Unit.Cm(0.6R))
        Me.sA_Discou_BillDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.sA_Discou_BillDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.sA_Discou_BillDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.sA_Discou_BillDataTextBox.Style.Color = Color.Red
        Me.sA_Discou_BillDataTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.sA_Discou_BillDataTextBox.StyleName = "Data"
        Me.sA_Discou_BillDataTextBox.Value = "= Fields.Total_prd_Discount"
        '
        'sA_Total_SaleDataTextBox
        '
        Me.sA_Total_SaleDataTextBox.CanGrow = True
        Me.sA_Total_SaleDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_Total_SaleDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_Total_SaleDataTextBox.Format = "{0:N2}"
        Me.sA_Total_SaleDataTextBox.Location = New PointU(Unit.Cm(17.083R), Unit.Cm(0R))
        Me.sA_Total_SaleDataTextBox.Name = "sA_Total_SaleDataTextBox"
        Me.sA_Total_SaleDataTextBox.Size = New SizeU(Unit.Cm(2.9R), Unit.Cm(0.6R))
        Me.sA_Total_SaleDataTextBox.Style.BorderColor.Default = Color.Silver
        Me.sA_Total_SaleDataTextBox.Style.BorderStyle.Default = BorderType.Dashed
        Me.sA_Total_SaleDataTextBox.Style.BorderWidth.Default = Unit.Pixel(1.0R)
        Me.sA_Total_SaleDataTextBox.Style.Color = Color.Black
        Me.sA_Total_SaleDataTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.sA_Total_SaleDataTextBox.StyleName = "Data"
        Me.sA_Total_SaleDataTextBox.Value = "= Fields.Total_Prd_SaleNex"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New PointU(Unit.Cm(0.053R), Unit.Cm(0.3R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(12.047R), Unit.Cm(0.6R))
        Me.TextBox30.Style.BorderColor.Default = Color.Gray
        Me.TextBox30.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "= Fields.SA_Remark"
        '
        'Report_Sale_Bill_detail
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.sA_IDGroupFooterSection
        Group2.GroupHeader = Me.sA_IDGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.SA_ID"))
        Group2.Name = "sA_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.sA_IDGroupHeaderSection, Me.sA_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Sale_Bill_detail"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New ISelector() {New TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New ISelector() {New StyleSelector("Title")})
        StyleRule2.Style.Color = Color.Black
        StyleRule2.Style.Font.Bold = True
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Unit.Point(18.0R)
        StyleRule3.Selectors.AddRange(New ISelector() {New StyleSelector("Caption"), New StyleSelector("SubTotalCaption"), New StyleSelector("GrandTotalCaption")})
        StyleRule3.Style.Color = Color.Black
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Unit.Point(10.0R)
        StyleRule3.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New ISelector() {New StyleSelector("Data"), New StyleSelector("TotalData")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Unit.Point(9.0R)
        StyleRule4.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule5.Selectors.AddRange(New ISelector() {New StyleSelector("PageInfo")})
        StyleRule5.Style.Font.Name = "Tahoma"
        StyleRule5.Style.Font.Size = Unit.Point(8.0R)
        StyleRule5.Style.VerticalAlign = VerticalAlign.Middle
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4, StyleRule5})
        Me.Width = Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents sA_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents sA_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents car_ModelCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_MileCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_RegNoCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cus_Name_LastCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receipet_DateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_ModelDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_RegNoDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_Total_SaleNexDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_Discou_BillDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_Total_SaleDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents txt_total_discout As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents txt_total_ex_vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents txt_total_s_vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents txt_grand_total As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
End Class
