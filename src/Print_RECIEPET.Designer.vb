Partial Class Print_RECIEPET
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_RECIEPET))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.sA_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.sA_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.prd_DiscountCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_UnitCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.prd_SaleCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Title_Bil1 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bil2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_phone = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.Lbl_Tax_Cus = New Telerik.Reporting.TextBox()
        Me.Txt_Tax_cus = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Tax_id = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Ex_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Txt_BK_Number = New Telerik.Reporting.TextBox()
        Me.LBL_BK_Number = New Telerik.Reporting.TextBox()
        Me.Lbl_BK_Name = New Telerik.Reporting.TextBox()
        Me.Txt_BK_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Remark = New Telerik.Reporting.TextBox()
        Me.Txt_Total_TEXT = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Txt_total_Vat_Next = New Telerik.Reporting.TextBox()
        Me.Txt_Vat = New Telerik.Reporting.TextBox()
        Me.T33 = New Telerik.Reporting.TextBox()
        Me.T3 = New Telerik.Reporting.TextBox()
        Me.T4 = New Telerik.Reporting.TextBox()
        Me.T44 = New Telerik.Reporting.TextBox()
        Me.T22 = New Telerik.Reporting.TextBox()
        Me.T2 = New Telerik.Reporting.TextBox()
        Me.T1 = New Telerik.Reporting.TextBox()
        Me.T11 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Ex_Vat = New Telerik.Reporting.TextBox()
        Me.Lbl_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Lbl_total_Vat_Next = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.total_Prd_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_SaleDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_DiscountDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'sA_IDGroupFooterSection
        '
        Me.sA_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.sA_IDGroupFooterSection.Name = "sA_IDGroupFooterSection"
        '
        'sA_IDGroupHeaderSection
        '
        Me.sA_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.783R)
        Me.sA_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox36, Me.TextBox11, Me.TextBox1, Me.prd_DiscountCaptionTextBox, Me.prd_UnitCaptionTextBox, Me.prd_QtyCaptionTextBox, Me.TextBox4, Me.prd_SaleCaptionTextBox, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.prd_NameCaptionTextBox})
        Me.sA_IDGroupHeaderSection.Name = "sA_IDGroupHeaderSection"
        Me.sA_IDGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.sA_IDGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.sA_IDGroupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.sA_IDGroupHeaderSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0.311R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "No"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.041R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0.388R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "*"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.724R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.824R), Telerik.Reporting.Drawing.Unit.Cm(0.31R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "Descliption"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0.041R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.388R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "รหัสสินค้า"
        '
        'prd_DiscountCaptionTextBox
        '
        Me.prd_DiscountCaptionTextBox.CanGrow = True
        Me.prd_DiscountCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.055R), Telerik.Reporting.Drawing.Unit.Cm(0.029R))
        Me.prd_DiscountCaptionTextBox.Name = "prd_DiscountCaptionTextBox"
        Me.prd_DiscountCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.984R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_DiscountCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.prd_DiscountCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_DiscountCaptionTextBox.StyleName = "Caption"
        Me.prd_DiscountCaptionTextBox.Value = "ส่วนลด"
        '
        'prd_UnitCaptionTextBox
        '
        Me.prd_UnitCaptionTextBox.CanGrow = True
        Me.prd_UnitCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.624R), Telerik.Reporting.Drawing.Unit.Cm(0.029R))
        Me.prd_UnitCaptionTextBox.Name = "prd_UnitCaptionTextBox"
        Me.prd_UnitCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.42R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_UnitCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.prd_UnitCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitCaptionTextBox.StyleName = "Caption"
        Me.prd_UnitCaptionTextBox.Value = "หน่วยนับ"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.548R), Telerik.Reporting.Drawing.Unit.Cm(0.029R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.076R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_QtyCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "จำนวน"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(0.029R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.368R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "รวมราคา"
        '
        'prd_SaleCaptionTextBox
        '
        Me.prd_SaleCaptionTextBox.CanGrow = True
        Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.044R), Telerik.Reporting.Drawing.Unit.Cm(0.029R))
        Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
        Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.011R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_SaleCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleCaptionTextBox.StyleName = "Caption"
        Me.prd_SaleCaptionTextBox.Value = "ราคา/หน่วย"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.044R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.011R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "Unit/Price"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.368R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "Total Price"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.548R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.076R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "Qty"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.624R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.42R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "Unit"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.055R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.984R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "Discount"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.322R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "Item Code"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.724R), Telerik.Reporting.Drawing.Unit.Cm(0.041R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.824R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_NameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "รายการ"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=db-host.example\SQLEXPRESS2012;Initial Catalog=Database_POS;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.509R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TextBox33, Me.pageInfoTextBox, Me.TextBox24})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.188R), Telerik.Reporting.Drawing.Unit.Cm(0.012R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.399R), Telerik.Reporting.Drawing.Unit.Cm(0.012R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.579R), Telerik.Reporting.Drawing.Unit.Cm(0.038R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.891R), Telerik.Reporting.Drawing.Unit.Cm(0.038R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(4.139R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title_Bil1, Me.Txt_Title_Bil2, Me.Txt_Shop_phone, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.TextBox12, Me.TextBox20, Me.Lbl_Tax_Cus, Me.Txt_Tax_cus, Me.TextBox27, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox3, Me.TextBox14, Me.Txt_Shop_Tax_id, Me.TextBox21})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Title_Bil1
        '
        Me.Txt_Title_Bil1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Title_Bil1.Name = "Txt_Title_Bil1"
        Me.Txt_Title_Bil1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_Title_Bil1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_Title_Bil1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bil1.StyleName = "Title"
        Me.Txt_Title_Bil1.Value = "ใบเสร็จรับเงิน"
        '
        'Txt_Title_Bil2
        '
        Me.Txt_Title_Bil2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Title_Bil2.Name = "Txt_Title_Bil2"
        Me.Txt_Title_Bil2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.Txt_Title_Bil2.Style.Font.Bold = False
        Me.Txt_Title_Bil2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Title_Bil2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bil2.StyleName = "Title"
        Me.Txt_Title_Bil2.Value = "RECIEPET"
        '
        'Txt_Shop_phone
        '
        Me.Txt_Shop_phone.CanGrow = True
        Me.Txt_Shop_phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.094R), Telerik.Reporting.Drawing.Unit.Cm(1.11R))
        Me.Txt_Shop_phone.Name = "Txt_Shop_phone"
        Me.Txt_Shop_phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.73R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Shop_phone.StyleName = "Caption"
        Me.Txt_Shop_phone.Value = "= """"+Fields.Shop_Phone+"" Email : ""+ Fields.Shop_Email"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.724R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_Shop_Name.StyleName = "Caption"
        Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.094R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.73R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Shop_Add.StyleName = "Caption"
        Me.Txt_Shop_Add.Value = "= Fields.Shop_Address+"" ""+Fields.Shop_Address2"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.599R), Telerik.Reporting.Drawing.Unit.Cm(2.725R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.231R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "= Fields.Cus_Address+"" ""+Fields.Cus_Address2"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.599R), Telerik.Reporting.Drawing.Unit.Cm(3.125R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.231R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "= Fields.Cus_Phone+"" Email :""+ Fields.Cus_Email"
        '
        'Lbl_Tax_Cus
        '
        Me.Lbl_Tax_Cus.CanGrow = True
        Me.Lbl_Tax_Cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.549R))
        Me.Lbl_Tax_Cus.Name = "Lbl_Tax_Cus"
        Me.Lbl_Tax_Cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.54R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Tax_Cus.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Tax_Cus.StyleName = "Caption"
        Me.Lbl_Tax_Cus.Value = "เลขผู้เสียภาษี :"
        '
        'Txt_Tax_cus
        '
        Me.Txt_Tax_cus.CanGrow = True
        Me.Txt_Tax_cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.599R), Telerik.Reporting.Drawing.Unit.Cm(3.525R))
        Me.Txt_Tax_cus.Name = "Txt_Tax_cus"
        Me.Txt_Tax_cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.231R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Tax_cus.StyleName = "Caption"
        Me.Txt_Tax_cus.Value = "= Fields.Cus_Tax_ID"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.85R), Telerik.Reporting.Drawing.Unit.Cm(2.348R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "ลูกค้า :"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.85R), Telerik.Reporting.Drawing.Unit.Cm(2.749R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "ที่อยู่ :"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.85R), Telerik.Reporting.Drawing.Unit.Cm(3.149R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.69R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "โทร :"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.599R), Telerik.Reporting.Drawing.Unit.Cm(2.324R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.231R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Format = "{0}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.377R), Telerik.Reporting.Drawing.Unit.Cm(2.324R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "= Fields.SA_ID"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.232R), Telerik.Reporting.Drawing.Unit.Cm(2.707R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.012R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "วันที่/Date :"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.232R), Telerik.Reporting.Drawing.Unit.Cm(2.324R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.015R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "เลขที่บิล/NO :"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox41.Format = "{0:dd-MM-yyyy}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.376R), Telerik.Reporting.Drawing.Unit.Cm(2.725R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox41.StyleName = "Caption"
        Me.TextBox41.Value = "= Fields.FT_Date"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.377R), Telerik.Reporting.Drawing.Unit.Cm(3.125R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.96R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "= Fields.FirstName + "" ""+ Fields.LastName"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.232R), Telerik.Reporting.Drawing.Unit.Cm(3.107R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.015R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "ยูเซอร์/User :"
        '
        'Txt_Shop_Tax_id
        '
        Me.Txt_Shop_Tax_id.CanGrow = True
        Me.Txt_Shop_Tax_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(1.61R))
        Me.Txt_Shop_Tax_id.Name = "Txt_Shop_Tax_id"
        Me.Txt_Shop_Tax_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.53R), Telerik.Reporting.Drawing.Unit.Cm(0.436R))
        Me.Txt_Shop_Tax_id.StyleName = "Caption"
        Me.Txt_Shop_Tax_id.Value = "= Fields.Shop_Tax_ID"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.61R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "เลขผู้เสียภาษี :"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.75R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.Txt_Total_Ex_Vat, Me.TextBox29, Me.Txt_BK_Number, Me.LBL_BK_Number, Me.Lbl_BK_Name, Me.Txt_BK_Name, Me.Txt_Remark, Me.Txt_Total_TEXT, Me.TextBox19, Me.Txt_total_Vat_Next, Me.Txt_Vat, Me.T33, Me.T3, Me.T4, Me.T44, Me.T22, Me.T2, Me.T1, Me.T11, Me.TextBox51, Me.Lbl_Total_Ex_Vat, Me.Lbl_Vat, Me.TextBox42, Me.Lbl_total_Vat_Next})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(0.575R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.368R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.StyleName = "Data"
        Me.TextBox52.Value = "= Fields.SA_Discount+ Fields.SA_Discou_Bill"
        '
        'Txt_Total_Ex_Vat
        '
        Me.Txt_Total_Ex_Vat.CanGrow = True
        Me.Txt_Total_Ex_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Ex_Vat.Format = "{0:N2}"
        Me.Txt_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(1.072R))
        Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
        Me.Txt_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.369R), Telerik.Reporting.Drawing.Unit.Cm(0.372R))
        Me.Txt_Total_Ex_Vat.Style.Font.Bold = True
        Me.Txt_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Ex_Vat.StyleName = "Data"
        Me.Txt_Total_Ex_Vat.Value = ""
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(0.163R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.369R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "= Fields.SA_Total_Sale"
        '
        'Txt_BK_Number
        '
        Me.Txt_BK_Number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.371R), Telerik.Reporting.Drawing.Unit.Cm(1.197R))
        Me.Txt_BK_Number.Name = "Txt_BK_Number"
        Me.Txt_BK_Number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.626R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Txt_BK_Number.Style.Color = System.Drawing.Color.Navy
        Me.Txt_BK_Number.Style.Font.Bold = False
        Me.Txt_BK_Number.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_BK_Number.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_BK_Number.StyleName = "Title"
        Me.Txt_BK_Number.Value = "123-4-56789-0"
        '
        'LBL_BK_Number
        '
        Me.LBL_BK_Number.CanGrow = True
        Me.LBL_BK_Number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.182R), Telerik.Reporting.Drawing.Unit.Cm(1.197R))
        Me.LBL_BK_Number.Name = "LBL_BK_Number"
        Me.LBL_BK_Number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.146R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.LBL_BK_Number.Style.Font.Bold = False
        Me.LBL_BK_Number.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.LBL_BK_Number.StyleName = "Caption"
        Me.LBL_BK_Number.Value = "เลขบัญชี"
        '
        'Lbl_BK_Name
        '
        Me.Lbl_BK_Name.CanGrow = True
        Me.Lbl_BK_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.182R), Telerik.Reporting.Drawing.Unit.Cm(0.676R))
        Me.Lbl_BK_Name.Name = "Lbl_BK_Name"
        Me.Lbl_BK_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.146R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Lbl_BK_Name.Style.Font.Bold = False
        Me.Lbl_BK_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_BK_Name.StyleName = "Caption"
        Me.Lbl_BK_Name.Value = "ชื่อสมุดบัญชี"
        '
        'Txt_BK_Name
        '
        Me.Txt_BK_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.371R), Telerik.Reporting.Drawing.Unit.Cm(0.676R))
        Me.Txt_BK_Name.Name = "Txt_BK_Name"
        Me.Txt_BK_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.626R), Telerik.Reporting.Drawing.Unit.Cm(0.435R))
        Me.Txt_BK_Name.Style.Color = System.Drawing.Color.Navy
        Me.Txt_BK_Name.Style.Font.Bold = False
        Me.Txt_BK_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_BK_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_BK_Name.StyleName = "Title"
        Me.Txt_BK_Name.Value = ""
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.221R), Telerik.Reporting.Drawing.Unit.Cm(1.715R))
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.776R), Telerik.Reporting.Drawing.Unit.Cm(0.409R))
        Me.Txt_Remark.Style.Font.Bold = False
        Me.Txt_Remark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Remark.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Remark.StyleName = "Title"
        Me.Txt_Remark.Value = "= ""หมายเหตุ : ""+Fields.SA_Remark"
        '
        'Txt_Total_TEXT
        '
        Me.Txt_Total_TEXT.CanGrow = True
        Me.Txt_Total_TEXT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.387R), Telerik.Reporting.Drawing.Unit.Cm(0.163R))
        Me.Txt_Total_TEXT.Name = "Txt_Total_TEXT"
        Me.Txt_Total_TEXT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.309R), Telerik.Reporting.Drawing.Unit.Cm(0.381R))
        Me.Txt_Total_TEXT.StyleName = "Caption"
        Me.Txt_Total_TEXT.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.221R), Telerik.Reporting.Drawing.Unit.Cm(0.143R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.106R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "Caption"
        Me.TextBox19.Value = "รวมเป็นเงิน"
        '
        'Txt_total_Vat_Next
        '
        Me.Txt_total_Vat_Next.CanGrow = True
        Me.Txt_total_Vat_Next.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_total_Vat_Next.Format = "{0:N2}"
        Me.Txt_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(1.877R))
        Me.Txt_total_Vat_Next.Name = "Txt_total_Vat_Next"
        Me.Txt_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.368R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Txt_total_Vat_Next.Style.Font.Bold = True
        Me.Txt_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_total_Vat_Next.StyleName = "Data"
        Me.Txt_total_Vat_Next.Value = ""
        '
        'Txt_Vat
        '
        Me.Txt_Vat.CanGrow = True
        Me.Txt_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Vat.Format = "{0:N2}"
        Me.Txt_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(1.473R))
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.368R), Telerik.Reporting.Drawing.Unit.Cm(0.38R))
        Me.Txt_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Vat.StyleName = "Data"
        Me.Txt_Vat.Value = ""
        '
        'T33
        '
        Me.T33.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T33.CanGrow = True
        Me.T33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.797R), Telerik.Reporting.Drawing.Unit.Cm(3.24R))
        Me.T33.Name = "T33"
        Me.T33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T33.Style.Font.Bold = False
        Me.T33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T33.StyleName = "Caption"
        Me.T33.Value = "ผู้จ่ายเงิน"
        '
        'T3
        '
        Me.T3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T3.CanGrow = True
        Me.T3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(2.73R))
        Me.T3.Name = "T3"
        Me.T3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T3.Style.Font.Bold = False
        Me.T3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T3.StyleName = "Caption"
        Me.T3.Value = "..................................."
        '
        'T4
        '
        Me.T4.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T4.CanGrow = True
        Me.T4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.092R), Telerik.Reporting.Drawing.Unit.Cm(2.711R))
        Me.T4.Name = "T4"
        Me.T4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T4.Style.Font.Bold = False
        Me.T4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T4.StyleName = "Caption"
        Me.T4.Value = ".............................."
        '
        'T44
        '
        Me.T44.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T44.CanGrow = True
        Me.T44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.896R), Telerik.Reporting.Drawing.Unit.Cm(3.24R))
        Me.T44.Name = "T44"
        Me.T44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T44.Style.Font.Bold = False
        Me.T44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T44.StyleName = "Caption"
        Me.T44.Value = "วันที่"
        '
        'T22
        '
        Me.T22.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T22.CanGrow = True
        Me.T22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.039R), Telerik.Reporting.Drawing.Unit.Cm(3.24R))
        Me.T22.Name = "T22"
        Me.T22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T22.Style.Font.Bold = False
        Me.T22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T22.StyleName = "Caption"
        Me.T22.Value = "วันที่"
        '
        'T2
        '
        Me.T2.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T2.CanGrow = True
        Me.T2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.256R), Telerik.Reporting.Drawing.Unit.Cm(2.711R))
        Me.T2.Name = "T2"
        Me.T2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T2.Style.Font.Bold = False
        Me.T2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T2.StyleName = "Caption"
        Me.T2.Value = "..................................."
        '
        'T1
        '
        Me.T1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T1.CanGrow = True
        Me.T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.149R), Telerik.Reporting.Drawing.Unit.Cm(2.711R))
        Me.T1.Name = "T1"
        Me.T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T1.Style.Font.Bold = False
        Me.T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T1.StyleName = "Caption"
        Me.T1.Value = "..................................."
        '
        'T11
        '
        Me.T11.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T11.CanGrow = True
        Me.T11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.954R), Telerik.Reporting.Drawing.Unit.Cm(3.24R))
        Me.T11.Name = "T11"
        Me.T11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T11.Style.Font.Bold = False
        Me.T11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T11.StyleName = "Caption"
        Me.T11.Value = "ผู้รับเงืน"
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.797R), Telerik.Reporting.Drawing.Unit.Cm(0.635R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.017R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.StyleName = "Caption"
        Me.TextBox51.Value = "ส่วนลด(Discount) :"
        '
        'Lbl_Total_Ex_Vat
        '
        Me.Lbl_Total_Ex_Vat.CanGrow = True
        Me.Lbl_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.797R), Telerik.Reporting.Drawing.Unit.Cm(1.035R))
        Me.Lbl_Total_Ex_Vat.Name = "Lbl_Total_Ex_Vat"
        Me.Lbl_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.017R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Total_Ex_Vat.Style.Font.Bold = False
        Me.Lbl_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Total_Ex_Vat.StyleName = "Caption"
        Me.Lbl_Total_Ex_Vat.Value = "ราคาก่อนภาษี(EX Vat) :"
        '
        'Lbl_Vat
        '
        Me.Lbl_Vat.CanGrow = True
        Me.Lbl_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.797R), Telerik.Reporting.Drawing.Unit.Cm(1.435R))
        Me.Lbl_Vat.Name = "Lbl_Vat"
        Me.Lbl_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.017R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Vat.Style.Font.Bold = False
        Me.Lbl_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Vat.StyleName = "Caption"
        Me.Lbl_Vat.Value = "ภาษี(Vat 7%) :"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.797R), Telerik.Reporting.Drawing.Unit.Cm(0.163R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.017R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = "รวมราคา(Total Price) :"
        '
        'Lbl_total_Vat_Next
        '
        Me.Lbl_total_Vat_Next.CanGrow = True
        Me.Lbl_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.797R), Telerik.Reporting.Drawing.Unit.Cm(1.835R))
        Me.Lbl_total_Vat_Next.Name = "Lbl_total_Vat_Next"
        Me.Lbl_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.017R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_total_Vat_Next.Style.Font.Bold = False
        Me.Lbl_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_total_Vat_Next.StyleName = "Caption"
        Me.Lbl_total_Vat_Next.Value = "รวมราคาสุทธิ(Grand Total) :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.547R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.total_Prd_SaleNexDataTextBox, Me.prd_SaleDataTextBox, Me.prd_DiscountDataTextBox, Me.prd_UnitDataTextBox, Me.prd_QtyDataTextBox, Me.prd_NameDataTextBox, Me.prd_IDDataTextBox})
        Me.detail.Name = "detail"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.845R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'total_Prd_SaleNexDataTextBox
        '
        Me.total_Prd_SaleNexDataTextBox.CanGrow = True
        Me.total_Prd_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Prd_SaleNexDataTextBox.Format = "{0:N2}"
        Me.total_Prd_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.039R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.total_Prd_SaleNexDataTextBox.Name = "total_Prd_SaleNexDataTextBox"
        Me.total_Prd_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.368R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.total_Prd_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_Prd_SaleNexDataTextBox.StyleName = "Data"
        Me.total_Prd_SaleNexDataTextBox.Value = "= Fields.Total_Prd_SaleNex"
        '
        'prd_SaleDataTextBox
        '
        Me.prd_SaleDataTextBox.CanGrow = True
        Me.prd_SaleDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_SaleDataTextBox.Format = "{0:N2}"
        Me.prd_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.044R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.prd_SaleDataTextBox.Name = "prd_SaleDataTextBox"
        Me.prd_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.prd_SaleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleDataTextBox.StyleName = "Data"
        Me.prd_SaleDataTextBox.Value = "= Fields.Prd_Sale"
        '
        'prd_DiscountDataTextBox
        '
        Me.prd_DiscountDataTextBox.CanGrow = True
        Me.prd_DiscountDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_DiscountDataTextBox.Format = "{0:N2}"
        Me.prd_DiscountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.055R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.prd_DiscountDataTextBox.Name = "prd_DiscountDataTextBox"
        Me.prd_DiscountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.prd_DiscountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_DiscountDataTextBox.StyleName = "Data"
        Me.prd_DiscountDataTextBox.Value = "= Fields.Total_prd_Discount"
        '
        'prd_UnitDataTextBox
        '
        Me.prd_UnitDataTextBox.CanGrow = True
        Me.prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.615R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.prd_UnitDataTextBox.Name = "prd_UnitDataTextBox"
        Me.prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.34R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.prd_UnitDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitDataTextBox.StyleName = "Data"
        Me.prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
        '
        'prd_QtyDataTextBox
        '
        Me.prd_QtyDataTextBox.CanGrow = True
        Me.prd_QtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_QtyDataTextBox.Format = "{0}"
        Me.prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.548R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.prd_QtyDataTextBox.Name = "prd_QtyDataTextBox"
        Me.prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.979R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyDataTextBox.StyleName = "Data"
        Me.prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'prd_NameDataTextBox
        '
        Me.prd_NameDataTextBox.CanGrow = True
        Me.prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.724R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.prd_NameDataTextBox.Name = "prd_NameDataTextBox"
        Me.prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.701R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.prd_NameDataTextBox.StyleName = "Data"
        Me.prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.85R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.871R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'Print_RECIEPET
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.sA_IDGroupFooterSection
        Group1.GroupHeader = Me.sA_IDGroupHeaderSection
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SA_ID"))
        Group1.Name = "sA_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.sA_IDGroupHeaderSection, Me.sA_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_RECIEPET"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents sA_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents sA_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Txt_Title_Bil1 As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents prd_DiscountCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents total_Prd_SaleNexDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_DiscountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bil2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Ex_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Tax_Cus As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Tax_cus As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_BK_Number As Telerik.Reporting.TextBox
    Friend WithEvents LBL_BK_Number As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_BK_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_BK_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Remark As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_TEXT As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_total_Vat_Next As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Tax_id As Telerik.Reporting.TextBox
    Friend WithEvents T33 As Telerik.Reporting.TextBox
    Friend WithEvents T3 As Telerik.Reporting.TextBox
    Friend WithEvents T4 As Telerik.Reporting.TextBox
    Friend WithEvents T44 As Telerik.Reporting.TextBox
    Friend WithEvents T22 As Telerik.Reporting.TextBox
    Friend WithEvents T2 As Telerik.Reporting.TextBox
    Friend WithEvents T1 As Telerik.Reporting.TextBox
    Friend WithEvents T11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Total_Ex_Vat As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_total_Vat_Next As Telerik.Reporting.TextBox
End Class
