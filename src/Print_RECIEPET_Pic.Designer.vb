Partial Class Print_RECIEPET_Pic
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_RECIEPET_Pic))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.sA_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.sA_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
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
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_phone = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bil2 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bil1 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Tax_id = New Telerik.Reporting.TextBox()
        Me.Txt_tax_cus = New Telerik.Reporting.TextBox()
        Me.Lbl_Tax_Cus = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_TEXT = New Telerik.Reporting.TextBox()
        Me.Txt_Remark = New Telerik.Reporting.TextBox()
        Me.Txt_BK_Name = New Telerik.Reporting.TextBox()
        Me.Lbl_BK_Name = New Telerik.Reporting.TextBox()
        Me.LBL_BK_Number = New Telerik.Reporting.TextBox()
        Me.Txt_BK_Number = New Telerik.Reporting.TextBox()
        Me.Txt_total_Vat_Next = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Ex_Vat = New Telerik.Reporting.TextBox()
        Me.Txt_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.T11 = New Telerik.Reporting.TextBox()
        Me.T1 = New Telerik.Reporting.TextBox()
        Me.T2 = New Telerik.Reporting.TextBox()
        Me.T22 = New Telerik.Reporting.TextBox()
        Me.T44 = New Telerik.Reporting.TextBox()
        Me.T4 = New Telerik.Reporting.TextBox()
        Me.T3 = New Telerik.Reporting.TextBox()
        Me.T33 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Ex_Vat = New Telerik.Reporting.TextBox()
        Me.Lbl_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Lbl_total_Vat_Next = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.Visible = False
        '
        'sA_IDGroupFooterSection
        '
        Me.sA_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.sA_IDGroupFooterSection.Name = "sA_IDGroupFooterSection"
        Me.sA_IDGroupFooterSection.Style.Visible = False
        '
        'sA_IDGroupHeaderSection
        '
        Me.sA_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.767R)
        Me.sA_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox36, Me.TextBox11, Me.TextBox3, Me.prd_DiscountCaptionTextBox, Me.prd_UnitCaptionTextBox, Me.prd_QtyCaptionTextBox, Me.TextBox4, Me.prd_SaleCaptionTextBox, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.prd_NameCaptionTextBox})
        Me.sA_IDGroupHeaderSection.Name = "sA_IDGroupHeaderSection"
        Me.sA_IDGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sA_IDGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sA_IDGroupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.sA_IDGroupHeaderSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.979R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "No"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.979R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "*"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.822R), Telerik.Reporting.Drawing.Unit.Cm(0.445R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.878R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "Descliption"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.979R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.843R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "รหัสสินค้า"
        '
        'prd_DiscountCaptionTextBox
        '
        Me.prd_DiscountCaptionTextBox.CanGrow = True
        Me.prd_DiscountCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.4R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.prd_DiscountCaptionTextBox.Name = "prd_DiscountCaptionTextBox"
        Me.prd_DiscountCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_DiscountCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_DiscountCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_DiscountCaptionTextBox.StyleName = "Caption"
        Me.prd_DiscountCaptionTextBox.Value = "ส่วนลด"
        '
        'prd_UnitCaptionTextBox
        '
        Me.prd_UnitCaptionTextBox.CanGrow = True
        Me.prd_UnitCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.prd_UnitCaptionTextBox.Name = "prd_UnitCaptionTextBox"
        Me.prd_UnitCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_UnitCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_UnitCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitCaptionTextBox.StyleName = "Caption"
        Me.prd_UnitCaptionTextBox.Value = "หน่วยนับ"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.7R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_QtyCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "จำนวน"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.091R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "รวมราคา"
        '
        'prd_SaleCaptionTextBox
        '
        Me.prd_SaleCaptionTextBox.CanGrow = True
        Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
        Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_SaleCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleCaptionTextBox.StyleName = "Caption"
        Me.prd_SaleCaptionTextBox.Value = "ราคา/หน่วย"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "Unit/Price"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.091R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "Total Price"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.7R), Telerik.Reporting.Drawing.Unit.Cm(0.445R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "Qty"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "Unit"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.4R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "Discount"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.979R), Telerik.Reporting.Drawing.Unit.Cm(0.444R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.843R), Telerik.Reporting.Drawing.Unit.Cm(0.322R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "Item Code"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.822R), Telerik.Reporting.Drawing.Unit.Cm(0.044R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.878R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.prd_NameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "รายการ"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-db.example\SQLEXPRESS;Initial Catalog=Database_POS;Integrated Se" &
    "curity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox1, Me.TextBox33, Me.TextBox34})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.088R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "=PageNumber"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.908R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.696R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(4.127R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox41, Me.TextBox40, Me.TextBox39, Me.TextBox38, Me.TextBox32, Me.TextBox31, Me.TextBox30, Me.TextBox27, Me.TextBox20, Me.TextBox12, Me.Txt_Shop_Add, Me.Txt_Shop_Name, Me.Txt_Shop_phone, Me.Txt_Title_Bil2, Me.Txt_Title_Bil1, Me.PictureBox1, Me.TextBox46, Me.TextBox47, Me.Txt_Shop_Tax_id, Me.Txt_tax_cus, Me.Lbl_Tax_Cus, Me.TextBox21})
        Me.reportHeader.Name = "reportHeader"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox41.Format = "{0:dd-MM-yyyy}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.53R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox41.StyleName = "Caption"
        Me.TextBox41.Value = "= Fields.FT_Date"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(2.199R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.433R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "เลขที่บิล/NO :"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.432R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "วันที่ /Date :"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.531R), Telerik.Reporting.Drawing.Unit.Cm(2.199R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.96R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "= Fields.SA_ID"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.587R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.413R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.897R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.69R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "โทร :"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.359R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.228R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "ที่อยู่ :"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.887R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "ลูกค้า :"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.587R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.413R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "= Fields.Cus_Phone+"" Email :""+ Fields.Cus_Email"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.587R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.413R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "= Fields.Cus_Address+"" ""+Fields.Cus_Address2"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.715R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Shop_Add.StyleName = "Caption"
        Me.Txt_Shop_Add.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.115R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_Shop_Name.StyleName = "Caption"
        Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
        '
        'Txt_Shop_phone
        '
        Me.Txt_Shop_phone.CanGrow = True
        Me.Txt_Shop_phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.115R))
        Me.Txt_Shop_phone.Name = "Txt_Shop_phone"
        Me.Txt_Shop_phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Shop_phone.StyleName = "Caption"
        Me.Txt_Shop_phone.Value = "= """"+Fields.Shop_Phone+"" Email : ""+ Fields.Shop_Email"
        '
        'Txt_Title_Bil2
        '
        Me.Txt_Title_Bil2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.516R), Telerik.Reporting.Drawing.Unit.Cm(0.615R))
        Me.Txt_Title_Bil2.Name = "Txt_Title_Bil2"
        Me.Txt_Title_Bil2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.944R), Telerik.Reporting.Drawing.Unit.Cm(0.385R))
        Me.Txt_Title_Bil2.Style.Font.Bold = False
        Me.Txt_Title_Bil2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Title_Bil2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bil2.StyleName = "Title"
        Me.Txt_Title_Bil2.Value = "RECIEPET"
        '
        'Txt_Title_Bil1
        '
        Me.Txt_Title_Bil1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.41R), Telerik.Reporting.Drawing.Unit.Cm(0.009R))
        Me.Txt_Title_Bil1.Name = "Txt_Title_Bil1"
        Me.Txt_Title_Bil1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.944R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Title_Bil1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_Title_Bil1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bil1.StyleName = "Title"
        Me.Txt_Title_Bil1.Value = "ใบเสร็จรับเงิน"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.053R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.924R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(2.982R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.432R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.StyleName = "Caption"
        Me.TextBox46.Value = "ยูเซอร์/User :"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.53R), Telerik.Reporting.Drawing.Unit.Cm(2.982R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox47.StyleName = "Caption"
        Me.TextBox47.Value = "= Fields.FirstName + "" ""+ Fields.LastName"
        '
        'Txt_Shop_Tax_id
        '
        Me.Txt_Shop_Tax_id.CanGrow = True
        Me.Txt_Shop_Tax_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(1.516R))
        Me.Txt_Shop_Tax_id.Name = "Txt_Shop_Tax_id"
        Me.Txt_Shop_Tax_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Shop_Tax_id.StyleName = "Caption"
        Me.Txt_Shop_Tax_id.Value = "= Fields.Shop_Tax_ID"
        '
        'Txt_tax_cus
        '
        Me.Txt_tax_cus.CanGrow = True
        Me.Txt_tax_cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.587R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.Txt_tax_cus.Name = "Txt_tax_cus"
        Me.Txt_tax_cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.21R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_tax_cus.StyleName = "Caption"
        Me.Txt_tax_cus.Value = "= Fields.Cus_Tax_ID"
        '
        'Lbl_Tax_Cus
        '
        Me.Lbl_Tax_Cus.CanGrow = True
        Me.Lbl_Tax_Cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.427R))
        Me.Lbl_Tax_Cus.Name = "Lbl_Tax_Cus"
        Me.Lbl_Tax_Cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.54R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Tax_Cus.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Tax_Cus.StyleName = "Caption"
        Me.Lbl_Tax_Cus.Value = "เลขผู้เสียภาษี :"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.515R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "เลขผู้เสียภาษี :"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(4.203R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.Txt_Total_TEXT, Me.Txt_Remark, Me.Txt_BK_Name, Me.Lbl_BK_Name, Me.LBL_BK_Number, Me.Txt_BK_Number, Me.Txt_total_Vat_Next, Me.TextBox29, Me.Txt_Total_Ex_Vat, Me.Txt_Vat, Me.TextBox52, Me.T11, Me.T1, Me.T2, Me.T22, Me.T44, Me.T4, Me.T3, Me.T33, Me.TextBox51, Me.Lbl_Total_Ex_Vat, Me.Lbl_Vat, Me.TextBox42, Me.Lbl_total_Vat_Next})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.191R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.116R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = "รวมเป็นเงิน"
        '
        'Txt_Total_TEXT
        '
        Me.Txt_Total_TEXT.CanGrow = True
        Me.Txt_Total_TEXT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.752R), Telerik.Reporting.Drawing.Unit.Cm(0.172R))
        Me.Txt_Total_TEXT.Name = "Txt_Total_TEXT"
        Me.Txt_Total_TEXT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.261R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Txt_Total_TEXT.StyleName = "Caption"
        Me.Txt_Total_TEXT.Value = ""
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(1.838R))
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(0.383R))
        Me.Txt_Remark.Style.Font.Bold = False
        Me.Txt_Remark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Remark.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Remark.StyleName = "Title"
        Me.Txt_Remark.Value = "= ""หมายเหตุ : ""+Fields.SA_Remark"
        '
        'Txt_BK_Name
        '
        Me.Txt_BK_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.752R), Telerik.Reporting.Drawing.Unit.Cm(0.703R))
        Me.Txt_BK_Name.Name = "Txt_BK_Name"
        Me.Txt_BK_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.248R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Txt_BK_Name.Style.Font.Bold = False
        Me.Txt_BK_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_BK_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_BK_Name.StyleName = "Title"
        Me.Txt_BK_Name.Value = "-"
        '
        'Lbl_BK_Name
        '
        Me.Lbl_BK_Name.CanGrow = True
        Me.Lbl_BK_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.417R), Telerik.Reporting.Drawing.Unit.Cm(0.703R))
        Me.Lbl_BK_Name.Name = "Lbl_BK_Name"
        Me.Lbl_BK_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.267R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Lbl_BK_Name.Style.Font.Bold = False
        Me.Lbl_BK_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_BK_Name.StyleName = "Caption"
        Me.Lbl_BK_Name.Value = "ชื่อสมุดบัญชี"
        '
        'LBL_BK_Number
        '
        Me.LBL_BK_Number.CanGrow = True
        Me.LBL_BK_Number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.053R), Telerik.Reporting.Drawing.Unit.Cm(1.185R))
        Me.LBL_BK_Number.Name = "LBL_BK_Number"
        Me.LBL_BK_Number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.632R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.LBL_BK_Number.Style.Font.Bold = False
        Me.LBL_BK_Number.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.LBL_BK_Number.StyleName = "Caption"
        Me.LBL_BK_Number.Value = "เลขบัญชี"
        '
        'Txt_BK_Number
        '
        Me.Txt_BK_Number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.752R), Telerik.Reporting.Drawing.Unit.Cm(1.185R))
        Me.Txt_BK_Number.Name = "Txt_BK_Number"
        Me.Txt_BK_Number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.248R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
        Me.Txt_BK_Number.Style.Font.Bold = False
        Me.Txt_BK_Number.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_BK_Number.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_BK_Number.StyleName = "Title"
        Me.Txt_BK_Number.Value = "123-4-56789-0"
        '
        'Txt_total_Vat_Next
        '
        Me.Txt_total_Vat_Next.CanGrow = True
        Me.Txt_total_Vat_Next.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_total_Vat_Next.Format = "{0:N2}"
        Me.Txt_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.238R), Telerik.Reporting.Drawing.Unit.Cm(1.821R))
        Me.Txt_total_Vat_Next.Multiline = False
        Me.Txt_total_Vat_Next.Name = "Txt_total_Vat_Next"
        Me.Txt_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.27R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_total_Vat_Next.Style.Font.Bold = True
        Me.Txt_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_total_Vat_Next.StyleName = "Data"
        Me.Txt_total_Vat_Next.Value = ""
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.225R), Telerik.Reporting.Drawing.Unit.Cm(0.174R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.28R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "= Fields.SA_Total_Sale"
        '
        'Txt_Total_Ex_Vat
        '
        Me.Txt_Total_Ex_Vat.CanGrow = True
        Me.Txt_Total_Ex_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Ex_Vat.Format = "{0:N2}"
        Me.Txt_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.22R), Telerik.Reporting.Drawing.Unit.Cm(1.021R))
        Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
        Me.Txt_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.288R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Total_Ex_Vat.Style.Font.Bold = True
        Me.Txt_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Ex_Vat.StyleName = "Data"
        Me.Txt_Total_Ex_Vat.Value = ""
        '
        'Txt_Vat
        '
        Me.Txt_Vat.CanGrow = True
        Me.Txt_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Vat.Format = "{0:N2}"
        Me.Txt_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.22R), Telerik.Reporting.Drawing.Unit.Cm(1.421R))
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.288R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Vat.StyleName = "Data"
        Me.Txt_Vat.Value = ""
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.22R), Telerik.Reporting.Drawing.Unit.Cm(0.577R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.24R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.StyleName = "Data"
        Me.TextBox52.Value = "= Fields.SA_Discount+ Fields.SA_Discou_Bill"
        '
        'T11
        '
        Me.T11.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T11.CanGrow = True
        Me.T11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.615R), Telerik.Reporting.Drawing.Unit.Cm(3.503R))
        Me.T11.Name = "T11"
        Me.T11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T11.Style.Font.Bold = False
        Me.T11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T11.StyleName = "Caption"
        Me.T11.Value = "ผู้รับเงิน"
        '
        'T1
        '
        Me.T1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T1.CanGrow = True
        Me.T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.811R), Telerik.Reporting.Drawing.Unit.Cm(2.973R))
        Me.T1.Name = "T1"
        Me.T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T1.Style.Font.Bold = False
        Me.T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T1.StyleName = "Caption"
        Me.T1.Value = "..................................."
        '
        'T2
        '
        Me.T2.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T2.CanGrow = True
        Me.T2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.917R), Telerik.Reporting.Drawing.Unit.Cm(2.973R))
        Me.T2.Name = "T2"
        Me.T2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T2.Style.Font.Bold = False
        Me.T2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T2.StyleName = "Caption"
        Me.T2.Value = "..................................."
        '
        'T22
        '
        Me.T22.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T22.CanGrow = True
        Me.T22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(3.503R))
        Me.T22.Name = "T22"
        Me.T22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T22.Style.Font.Bold = False
        Me.T22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T22.StyleName = "Caption"
        Me.T22.Value = "วันที่"
        '
        'T44
        '
        Me.T44.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T44.CanGrow = True
        Me.T44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.543R), Telerik.Reporting.Drawing.Unit.Cm(3.503R))
        Me.T44.Name = "T44"
        Me.T44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T44.Style.Font.Bold = False
        Me.T44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T44.StyleName = "Caption"
        Me.T44.Value = "วันที่"
        '
        'T4
        '
        Me.T4.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T4.CanGrow = True
        Me.T4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.759R), Telerik.Reporting.Drawing.Unit.Cm(2.973R))
        Me.T4.Name = "T4"
        Me.T4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T4.Style.Font.Bold = False
        Me.T4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T4.StyleName = "Caption"
        Me.T4.Value = ".............................."
        '
        'T3
        '
        Me.T3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T3.CanGrow = True
        Me.T3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(2.995R))
        Me.T3.Name = "T3"
        Me.T3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.964R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.T3.Style.Font.Bold = False
        Me.T3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.T3.StyleName = "Caption"
        Me.T3.Value = "..................................."
        '
        'T33
        '
        Me.T33.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.T33.CanGrow = True
        Me.T33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.299R), Telerik.Reporting.Drawing.Unit.Cm(3.582R))
        Me.T33.Name = "T33"
        Me.T33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.996R), Telerik.Reporting.Drawing.Unit.Cm(0.509R))
        Me.T33.Style.Font.Bold = False
        Me.T33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.T33.StyleName = "Caption"
        Me.T33.Value = "ผู้จ่ายเงิน"
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0.563R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.StyleName = "Caption"
        Me.TextBox51.Value = "ส่วนลด(Discount) :"
        '
        'Lbl_Total_Ex_Vat
        '
        Me.Lbl_Total_Ex_Vat.CanGrow = True
        Me.Lbl_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(1.007R))
        Me.Lbl_Total_Ex_Vat.Name = "Lbl_Total_Ex_Vat"
        Me.Lbl_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.414R))
        Me.Lbl_Total_Ex_Vat.Style.Font.Bold = False
        Me.Lbl_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Total_Ex_Vat.StyleName = "Caption"
        Me.Lbl_Total_Ex_Vat.Value = "ราคาก่อนภาษี(EX Vat) :"
        '
        'Lbl_Vat
        '
        Me.Lbl_Vat.CanGrow = True
        Me.Lbl_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(1.421R))
        Me.Lbl_Vat.Name = "Lbl_Vat"
        Me.Lbl_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Vat.Style.Font.Bold = False
        Me.Lbl_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Vat.StyleName = "Caption"
        Me.Lbl_Vat.Value = "ภาษี(Vat 7%) :"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0.137R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.417R))
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = "รวมราคา(Total Price) :"
        '
        'Lbl_total_Vat_Next
        '
        Me.Lbl_total_Vat_Next.CanGrow = True
        Me.Lbl_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(1.851R))
        Me.Lbl_total_Vat_Next.Name = "Lbl_total_Vat_Next"
        Me.Lbl_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.68R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_total_Vat_Next.StyleName = "Caption"
        Me.Lbl_total_Vat_Next.Value = "รวมราคาสุทธิ(Grand Total) :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.732R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_IDDataTextBox, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox22})
        Me.detail.Name = "detail"
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.979R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.801R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.822R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.678R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.Prd_Name"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.7R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= Fields.Prd_Qty"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= Fields.Prd_Unit"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.4R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "= Fields.Total_prd_Discount"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.Prd_Sale"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.107R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.Total_Prd_SaleNex"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.913R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "=RowNumber()"
        '
        'Print_RECIEPET_Pic
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.sA_IDGroupFooterSection
        Group2.GroupHeader = Me.sA_IDGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SA_ID"))
        Group2.Name = "sA_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.sA_IDGroupHeaderSection, Me.sA_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_RECIEPET_Pic"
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.507R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents sA_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents sA_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bil2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bil1 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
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
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_TEXT As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Remark As Telerik.Reporting.TextBox
    Friend WithEvents Txt_BK_Name As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_BK_Name As Telerik.Reporting.TextBox
    Friend WithEvents LBL_BK_Number As Telerik.Reporting.TextBox
    Friend WithEvents Txt_BK_Number As Telerik.Reporting.TextBox
    Friend WithEvents Txt_total_Vat_Next As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Ex_Vat As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Tax_id As Telerik.Reporting.TextBox
    Friend WithEvents Txt_tax_cus As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Tax_Cus As Telerik.Reporting.TextBox
    Friend WithEvents T11 As Telerik.Reporting.TextBox
    Friend WithEvents T1 As Telerik.Reporting.TextBox
    Friend WithEvents T2 As Telerik.Reporting.TextBox
    Friend WithEvents T22 As Telerik.Reporting.TextBox
    Friend WithEvents T44 As Telerik.Reporting.TextBox
    Friend WithEvents T4 As Telerik.Reporting.TextBox
    Friend WithEvents T3 As Telerik.Reporting.TextBox
    Friend WithEvents T33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Total_Ex_Vat As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_total_Vat_Next As Telerik.Reporting.TextBox
End Class
