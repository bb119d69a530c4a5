''' <summary>
''' A4 portrait report for one or more bills, bound to SqlDataSource1 and grouped by SA_ID. The body
''' is 19.144 cm wide to fit the printable width: 21 cm minus the 10 mm and 5 mm side margins leaves
''' 19.5 cm.
''' </summary>
Public Class Preview_Delivery_Note
	Inherits Telerik.Reporting.Report
	''' <summary>
	''' All layout, bindings and grouping are built in InitializeComponent.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Required method for telerik Reporting designer support - do not change
	''' the contents of this method with the code editor.
	''' </summary>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preview_Delivery_Note))
		Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
		Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
		Dim styleRule9 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim styleRule10 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
		Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
		Me.sA_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
		Me.Txt_Total_TEXT = New Telerik.Reporting.TextBox()
		Me.TextBox29 = New Telerik.Reporting.TextBox()
		Me.Txt_Total_Ex_Vat = New Telerik.Reporting.TextBox()
		Me.TextBox19 = New Telerik.Reporting.TextBox()
		Me.Txt_Discount = New Telerik.Reporting.TextBox()
		Me.Txt_Vat = New Telerik.Reporting.TextBox()
		Me.Txt_total_Vat_Next = New Telerik.Reporting.TextBox()
		Me.TextBox51 = New Telerik.Reporting.TextBox()
		Me.Lbl_Total_Ex_Vat = New Telerik.Reporting.TextBox()
		Me.Lbl_total_Vat_Next = New Telerik.Reporting.TextBox()
		Me.Lbl_Vat = New Telerik.Reporting.TextBox()
		Me.TextBox42 = New Telerik.Reporting.TextBox()
		Me.Txt_Remark = New Telerik.Reporting.TextBox()
		Me.TextBox13 = New Telerik.Reporting.TextBox()
		Me.Lbl_RCV = New Telerik.Reporting.TextBox()
		Me.Lbl_Pay = New Telerik.Reporting.TextBox()
		Me.TextBox15 = New Telerik.Reporting.TextBox()
		Me.Shape1 = New Telerik.Reporting.Shape()
		Me.Shape2 = New Telerik.Reporting.Shape()
		Me.Shape4 = New Telerik.Reporting.Shape()
		Me.Shape5 = New Telerik.Reporting.Shape()
		Me.TextBox16 = New Telerik.Reporting.TextBox()
		Me.TextBox17 = New Telerik.Reporting.TextBox()
		Me.sA_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
		Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox10 = New Telerik.Reporting.TextBox()
		Me.TextBox9 = New Telerik.Reporting.TextBox()
		Me.TextBox8 = New Telerik.Reporting.TextBox()
		Me.TextBox7 = New Telerik.Reporting.TextBox()
		Me.TextBox6 = New Telerik.Reporting.TextBox()
		Me.TextBox5 = New Telerik.Reporting.TextBox()
		Me.prd_SaleCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox4 = New Telerik.Reporting.TextBox()
		Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.prd_UnitCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.prd_DiscountCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox3 = New Telerik.Reporting.TextBox()
		Me.TextBox11 = New Telerik.Reporting.TextBox()
		Me.TextBox36 = New Telerik.Reporting.TextBox()
		Me.TextBox37 = New Telerik.Reporting.TextBox()
		Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
		Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
		Me.TextBox24 = New Telerik.Reporting.TextBox()
		Me.TextBox1 = New Telerik.Reporting.TextBox()
		Me.TextBox33 = New Telerik.Reporting.TextBox()
		Me.TextBox34 = New Telerik.Reporting.TextBox()
		Me.Txt_Title_Bil = New Telerik.Reporting.TextBox()
		Me.pageFooter = New Telerik.Reporting.PageFooterSection()
		Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
		Me.TextBox2 = New Telerik.Reporting.TextBox()
		Me.titleTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox41 = New Telerik.Reporting.TextBox()
		Me.TextBox40 = New Telerik.Reporting.TextBox()
		Me.TextBox39 = New Telerik.Reporting.TextBox()
		Me.TextBox38 = New Telerik.Reporting.TextBox()
		Me.TextBox14 = New Telerik.Reporting.TextBox()
		Me.TextBox18 = New Telerik.Reporting.TextBox()
		Me.TextBox43 = New Telerik.Reporting.TextBox()
		Me.Txt_PO_Date_RV = New Telerik.Reporting.TextBox()
		Me.PictureBox1 = New Telerik.Reporting.PictureBox()
		Me.TextBox47 = New Telerik.Reporting.TextBox()
		Me.TextBox46 = New Telerik.Reporting.TextBox()
		Me.TextBox45 = New Telerik.Reporting.TextBox()
		Me.TextBox48 = New Telerik.Reporting.TextBox()
		Me.Txt_Shop_Tax_id = New Telerik.Reporting.TextBox()
		Me.Txt_Shop_phone = New Telerik.Reporting.TextBox()
		Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
		Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
		Me.Lbl_Tax_Cus = New Telerik.Reporting.TextBox()
		Me.Txt_Tax_Cus = New Telerik.Reporting.TextBox()
		Me.TextBox12 = New Telerik.Reporting.TextBox()
		Me.TextBox20 = New Telerik.Reporting.TextBox()
		Me.TextBox27 = New Telerik.Reporting.TextBox()
		Me.TextBox30 = New Telerik.Reporting.TextBox()
		Me.TextBox31 = New Telerik.Reporting.TextBox()
		Me.TextBox32 = New Telerik.Reporting.TextBox()
		Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
		Me.prd_NameDataTextBox = New Telerik.Reporting.TextBox()
		Me.prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
		Me.prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
		Me.prd_DiscountDataTextBox = New Telerik.Reporting.TextBox()
		Me.prd_SaleDataTextBox = New Telerik.Reporting.TextBox()
		Me.total_Prd_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox35 = New Telerik.Reporting.TextBox()
		Me.TextBox21 = New Telerik.Reporting.TextBox()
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
		Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(4.485R)
		Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.titleTextBox, Me.TextBox41, Me.TextBox40, Me.TextBox39, Me.TextBox38, Me.TextBox14, Me.TextBox18, Me.TextBox43, Me.Txt_PO_Date_RV, Me.PictureBox1, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.TextBox48, Me.Txt_Shop_Tax_id, Me.Txt_Shop_phone, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Lbl_Tax_Cus, Me.Txt_Tax_Cus, Me.TextBox12, Me.TextBox20, Me.TextBox27, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox21})
		Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
		Me.labelsGroupHeaderSection.PrintOnEveryPage = False
		Me.labelsGroupHeaderSection.Style.Visible = True
		'
		'sA_IDGroupFooterSection
		'
		Me.sA_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(4.238R)
		Me.sA_IDGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Total_TEXT, Me.TextBox29, Me.Txt_Total_Ex_Vat, Me.TextBox19, Me.Txt_Discount, Me.Txt_Vat, Me.Txt_total_Vat_Next, Me.TextBox51, Me.Lbl_Total_Ex_Vat, Me.Lbl_total_Vat_Next, Me.Lbl_Vat, Me.TextBox42, Me.Txt_Remark, Me.TextBox13, Me.Lbl_RCV, Me.Lbl_Pay, Me.TextBox15, Me.Shape1, Me.Shape2, Me.Shape4, Me.Shape5, Me.TextBox16, Me.TextBox17})
		Me.sA_IDGroupFooterSection.Name = "sA_IDGroupFooterSection"
		Me.sA_IDGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		'
		'Txt_Total_TEXT
		'
		Me.Txt_Total_TEXT.CanGrow = True
		Me.Txt_Total_TEXT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.696R))
		Me.Txt_Total_TEXT.Name = "Txt_Total_TEXT"
		Me.Txt_Total_TEXT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.198R), Telerik.Reporting.Drawing.Unit.Cm(0.381R))
		Me.Txt_Total_TEXT.StyleName = "Caption"
		Me.Txt_Total_TEXT.Value = ""
		'
		'TextBox29
		'
		Me.TextBox29.CanGrow = True
		Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox29.Format = "{0:N2}"
		Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.708R), Telerik.Reporting.Drawing.Unit.Cm(0.215R))
		Me.TextBox29.Name = "TextBox29"
		Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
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
		Me.Txt_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.708R), Telerik.Reporting.Drawing.Unit.Cm(1.131R))
		Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
		Me.Txt_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.Txt_Total_Ex_Vat.Style.Font.Bold = True
		Me.Txt_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Txt_Total_Ex_Vat.StyleName = "Data"
		Me.Txt_Total_Ex_Vat.Value = ""
		'
		'TextBox19
		'
		Me.TextBox19.CanGrow = True
		Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.131R), Telerik.Reporting.Drawing.Unit.Cm(0.696R))
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.169R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox19.Style.Font.Bold = True
		Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox19.StyleName = "Caption"
		Me.TextBox19.Value = "รวมเป็นเงิน"
		'
		'Txt_Discount
		'
		Me.Txt_Discount.CanGrow = True
		Me.Txt_Discount.Culture = New System.Globalization.CultureInfo("en")
		Me.Txt_Discount.Format = "{0:N2}"
		Me.Txt_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.708R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
		Me.Txt_Discount.Name = "Txt_Discount"
		Me.Txt_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.409R))
		Me.Txt_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Txt_Discount.StyleName = "Data"
		Me.Txt_Discount.Value = "= Fields.SA_Discount + Fields.SA_Discou_Bill"
		'
		'Txt_Vat
		'
		Me.Txt_Vat.CanGrow = True
		Me.Txt_Vat.Culture = New System.Globalization.CultureInfo("en")
		Me.Txt_Vat.Format = "{0:N2}"
		Me.Txt_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.708R), Telerik.Reporting.Drawing.Unit.Cm(1.581R))
		Me.Txt_Vat.Name = "Txt_Vat"
		Me.Txt_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Txt_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Txt_Vat.StyleName = "Data"
		Me.Txt_Vat.Value = ""
		'
		'Txt_total_Vat_Next
		'
		Me.Txt_total_Vat_Next.CanGrow = True
		Me.Txt_total_Vat_Next.Culture = New System.Globalization.CultureInfo("en")
		Me.Txt_total_Vat_Next.Format = "{0:N2}"
		Me.Txt_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.708R), Telerik.Reporting.Drawing.Unit.Cm(1.982R))
		Me.Txt_total_Vat_Next.Name = "Txt_total_Vat_Next"
		Me.Txt_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.38R))
		Me.Txt_total_Vat_Next.Style.Font.Bold = True
		Me.Txt_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Txt_total_Vat_Next.StyleName = "Data"
		Me.Txt_total_Vat_Next.Value = ""
		'
		'TextBox51
		'
		Me.TextBox51.CanGrow = True
		Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.517R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
		Me.TextBox51.Name = "TextBox51"
		Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.149R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox51.Style.Font.Bold = False
		Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox51.StyleName = "Caption"
		Me.TextBox51.Value = "ส่วนลด(Discount)"
		'
		'Lbl_Total_Ex_Vat
		'
		Me.Lbl_Total_Ex_Vat.CanGrow = True
		Me.Lbl_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.607R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
		Me.Lbl_Total_Ex_Vat.Name = "Lbl_Total_Ex_Vat"
		Me.Lbl_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.06R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Lbl_Total_Ex_Vat.Style.Font.Bold = False
		Me.Lbl_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Lbl_Total_Ex_Vat.StyleName = "Caption"
		Me.Lbl_Total_Ex_Vat.Value = "ราคาก่อนภาษี(EX Vat)"
		'
		'Lbl_total_Vat_Next
		'
		Me.Lbl_total_Vat_Next.CanGrow = True
		Me.Lbl_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.687R), Telerik.Reporting.Drawing.Unit.Cm(1.982R))
		Me.Lbl_total_Vat_Next.Name = "Lbl_total_Vat_Next"
		Me.Lbl_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.98R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Lbl_total_Vat_Next.Style.Font.Bold = False
		Me.Lbl_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Lbl_total_Vat_Next.StyleName = "Caption"
		Me.Lbl_total_Vat_Next.Value = "รวมราคาสุทธิ(Grand Total)"
		'
		'Lbl_Vat
		'
		Me.Lbl_Vat.CanGrow = True
		Me.Lbl_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.687R), Telerik.Reporting.Drawing.Unit.Cm(1.581R))
		Me.Lbl_Vat.Name = "Lbl_Vat"
		Me.Lbl_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.98R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Lbl_Vat.Style.Font.Bold = False
		Me.Lbl_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Lbl_Vat.StyleName = "Caption"
		Me.Lbl_Vat.Value = "ภาษี(Vat 7%)"
		'
		'TextBox42
		'
		Me.TextBox42.CanGrow = True
		Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.488R), Telerik.Reporting.Drawing.Unit.Cm(0.196R))
		Me.TextBox42.Name = "TextBox42"
		Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.18R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox42.Style.Font.Bold = False
		Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox42.StyleName = "Caption"
		Me.TextBox42.Value = "รวมราคา(Total Price)"
		'
		'Txt_Remark
		'
		Me.Txt_Remark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(1.599R))
		Me.Txt_Remark.Name = "Txt_Remark"
		Me.Txt_Remark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.Txt_Remark.Style.Font.Bold = False
		Me.Txt_Remark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.Txt_Remark.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.Txt_Remark.StyleName = "Title"
		Me.Txt_Remark.Value = "= ""หมายเหตุ : ""+Fields.SA_Remark"
		'
		'TextBox13
		'
		Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(3.585R))
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.82R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox13.Style.Font.Bold = False
		Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox13.StyleName = "Title"
		Me.TextBox13.Value = "วันที่"
		'
		'Lbl_RCV
		'
		Me.Lbl_RCV.CanGrow = True
		Me.Lbl_RCV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.185R), Telerik.Reporting.Drawing.Unit.Cm(3.585R))
		Me.Lbl_RCV.Name = "Lbl_RCV"
		Me.Lbl_RCV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.69R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Lbl_RCV.Style.Font.Bold = True
		Me.Lbl_RCV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Lbl_RCV.StyleName = "Caption"
		Me.Lbl_RCV.Value = "ผู้รับสินค้า"
		'
		'Lbl_Pay
		'
		Me.Lbl_Pay.CanGrow = True
		Me.Lbl_Pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.099R), Telerik.Reporting.Drawing.Unit.Cm(3.585R))
		Me.Lbl_Pay.Name = "Lbl_Pay"
		Me.Lbl_Pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.96R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Lbl_Pay.Style.Font.Bold = True
		Me.Lbl_Pay.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Lbl_Pay.StyleName = "Caption"
		Me.Lbl_Pay.Value = "ผู้ส่งสินค้า"
		'
		'TextBox15
		'
		Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.18R), Telerik.Reporting.Drawing.Unit.Cm(3.585R))
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.82R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox15.Style.Font.Bold = False
		Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox15.StyleName = "Title"
		Me.TextBox15.Value = "วันที่"
		'
		'Shape1
		'
		Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.438R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
		Me.Shape1.Name = "Shape1"
		Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
		Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.162R))
		Me.Shape1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
		'
		'Shape2
		'
		Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
		Me.Shape2.Name = "Shape2"
		Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
		Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.162R))
		Me.Shape2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
		'
		'Shape4
		'
		Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
		Me.Shape4.Name = "Shape4"
		Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
		Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.162R))
		Me.Shape4.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
		'
		'Shape5
		'
		Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.937R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
		Me.Shape5.Name = "Shape5"
		Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
		Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.162R))
		Me.Shape5.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
		'
		'TextBox16
		'
		Me.TextBox16.CanGrow = True
		Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.131R), Telerik.Reporting.Drawing.Unit.Cm(0.196R))
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.169R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox16.Style.Font.Bold = False
		Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox16.StyleName = "Caption"
		Me.TextBox16.Value = "รวมจำนวน"
		'
		'TextBox17
		'
		Me.TextBox17.CanGrow = True
		Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox17.Format = "{0:N2}"
		Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.187R))
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.409R))
		Me.TextBox17.Style.Font.Bold = True
		Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox17.Style.Visible = True
		Me.TextBox17.StyleName = "Data"
		Me.TextBox17.Value = "= SUM(Fields.Prd_Qty)"
		'
		'sA_IDGroupHeaderSection
		'
		Me.sA_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.789R)
		Me.sA_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_NameCaptionTextBox, Me.TextBox10, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox5, Me.prd_SaleCaptionTextBox, Me.TextBox4, Me.prd_QtyCaptionTextBox, Me.prd_UnitCaptionTextBox, Me.prd_DiscountCaptionTextBox, Me.TextBox3, Me.TextBox11, Me.TextBox36, Me.TextBox37})
		Me.sA_IDGroupHeaderSection.Name = "sA_IDGroupHeaderSection"
		Me.sA_IDGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.sA_IDGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		'
		'prd_NameCaptionTextBox
		'
		Me.prd_NameCaptionTextBox.CanGrow = True
		Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
		Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_NameCaptionTextBox.StyleName = "Caption"
		Me.prd_NameCaptionTextBox.Value = "รายการ"
		'
		'TextBox10
		'
		Me.TextBox10.CanGrow = True
		Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.98R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.52R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
		Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox10.StyleName = "Caption"
		Me.TextBox10.Value = "Item Code"
		'
		'TextBox9
		'
		Me.TextBox9.CanGrow = True
		Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.297R))
		Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox9.StyleName = "Caption"
		Me.TextBox9.Value = "Discount"
		'
		'TextBox8
		'
		Me.TextBox8.CanGrow = True
		Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.46R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.34R), Telerik.Reporting.Drawing.Unit.Cm(0.297R))
		Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox8.StyleName = "Caption"
		Me.TextBox8.Value = "Unit"
		'
		'TextBox7
		'
		Me.TextBox7.CanGrow = True
		Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.996R), Telerik.Reporting.Drawing.Unit.Cm(0.297R))
		Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox7.StyleName = "Caption"
		Me.TextBox7.Value = "Qty"
		'
		'TextBox6
		'
		Me.TextBox6.CanGrow = True
		Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.084R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.297R))
		Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox6.StyleName = "Caption"
		Me.TextBox6.Value = "Total Price"
		'
		'TextBox5
		'
		Me.TextBox5.CanGrow = True
		Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.297R))
		Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox5.StyleName = "Caption"
		Me.TextBox5.Value = "Unit/Price"
		'
		'prd_SaleCaptionTextBox
		'
		Me.prd_SaleCaptionTextBox.CanGrow = True
		Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
		Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_SaleCaptionTextBox.StyleName = "Caption"
		Me.prd_SaleCaptionTextBox.Value = "ราคา/หน่วย"
		'
		'TextBox4
		'
		Me.TextBox4.CanGrow = True
		Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.084R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox4.StyleName = "Caption"
		Me.TextBox4.Value = "รวมราคา"
		'
		'prd_QtyCaptionTextBox
		'
		Me.prd_QtyCaptionTextBox.CanGrow = True
		Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
		Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.996R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_QtyCaptionTextBox.StyleName = "Caption"
		Me.prd_QtyCaptionTextBox.Value = "จำนวน"
		'
		'prd_UnitCaptionTextBox
		'
		Me.prd_UnitCaptionTextBox.CanGrow = True
		Me.prd_UnitCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.46R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.prd_UnitCaptionTextBox.Name = "prd_UnitCaptionTextBox"
		Me.prd_UnitCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.34R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.prd_UnitCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_UnitCaptionTextBox.StyleName = "Caption"
		Me.prd_UnitCaptionTextBox.Value = "หน่วยนับ"
		'
		'prd_DiscountCaptionTextBox
		'
		Me.prd_DiscountCaptionTextBox.CanGrow = True
		Me.prd_DiscountCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.prd_DiscountCaptionTextBox.Name = "prd_DiscountCaptionTextBox"
		Me.prd_DiscountCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.prd_DiscountCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_DiscountCaptionTextBox.StyleName = "Caption"
		Me.prd_DiscountCaptionTextBox.Value = "ส่วนลด"
		'
		'TextBox3
		'
		Me.TextBox3.CanGrow = True
		Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.98R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.52R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox3.StyleName = "Caption"
		Me.TextBox3.Value = "รหัสสินค้า"
		'
		'TextBox11
		'
		Me.TextBox11.CanGrow = True
		Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
		Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox11.StyleName = "Caption"
		Me.TextBox11.Value = "Descliption"
		'
		'TextBox36
		'
		Me.TextBox36.CanGrow = True
		Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
		Me.TextBox36.Name = "TextBox36"
		Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox36.StyleName = "Caption"
		Me.TextBox36.Value = "*"
		'
		'TextBox37
		'
		Me.TextBox37.CanGrow = True
		Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
		Me.TextBox37.Name = "TextBox37"
		Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98R), Telerik.Reporting.Drawing.Unit.Cm(0.321R))
		Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox37.StyleName = "Caption"
		Me.TextBox37.Value = "No"
		'
		'SqlDataSource1
		'
		Me.SqlDataSource1.ConnectionString = "Data Source=sqlhost.example\SQLEXPRESS;Initial Catalog=Database_POS;Integrated Security=True"
		Me.SqlDataSource1.Name = "SqlDataSource1"
		Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
		Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
		'
		'pageHeader
		'
		Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.615R)
		Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox1, Me.TextBox33, Me.TextBox34, Me.Txt_Title_Bil})
		Me.pageHeader.Name = "pageHeader"
		'
		'TextBox24
		'
		Me.TextBox24.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
		Me.TextBox24.CanGrow = True
		Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.944R), Telerik.Reporting.Drawing.Unit.Cm(0.027R))
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
		Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox24.StyleName = "Caption"
		Me.TextBox24.Value = "หน้า"
		'
		'TextBox1
		'
		Me.TextBox1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
		Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.632R), Telerik.Reporting.Drawing.Unit.Cm(0.027R))
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
		Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox1.StyleName = "PageInfo"
		Me.TextBox1.Value = "=PageNumber"
		'
		'TextBox33
		'
		Me.TextBox33.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
		Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.452R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox33.Name = "TextBox33"
		Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
		Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox33.StyleName = "PageInfo"
		Me.TextBox33.Value = "= PageCount"
		'
		'TextBox34
		'
		Me.TextBox34.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
		Me.TextBox34.CanGrow = True
		Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.24R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox34.Name = "TextBox34"
		Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
		Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox34.StyleName = "Caption"
		Me.TextBox34.Value = "/"
		'
		'Txt_Title_Bil
		'
		Me.Txt_Title_Bil.CanGrow = True
		Me.Txt_Title_Bil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.027R))
		Me.Txt_Title_Bil.Name = "Txt_Title_Bil"
		Me.Txt_Title_Bil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.581R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
		Me.Txt_Title_Bil.Style.Color = System.Drawing.Color.Gray
		Me.Txt_Title_Bil.Style.Font.Bold = True
		Me.Txt_Title_Bil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
		Me.Txt_Title_Bil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Txt_Title_Bil.StyleName = "Caption"
		Me.Txt_Title_Bil.Value = "เอกสารตันฉบับ"
		'
		'pageFooter
		'
		Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.386R)
		Me.pageFooter.Name = "pageFooter"
		'
		'reportHeader
		'
		Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.reportHeader.Name = "reportHeader"
		'
		'TextBox2
		'
		Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.9R), Telerik.Reporting.Drawing.Unit.Cm(0.694R))
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.244R), Telerik.Reporting.Drawing.Unit.Cm(0.491R))
		Me.TextBox2.Style.Font.Bold = False
		Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox2.StyleName = "Title"
		Me.TextBox2.Value = "Delivery Note"
		'
		'titleTextBox
		'
		Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.517R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.titleTextBox.Name = "titleTextBox"
		Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.627R), Telerik.Reporting.Drawing.Unit.Cm(0.694R))
		Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
		Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.titleTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.titleTextBox.StyleName = "Title"
		Me.titleTextBox.Value = "ใบส่งสินค้า/ใบแจ้งหนี้"
		'
		'TextBox41
		'
		Me.TextBox41.CanGrow = True
		Me.TextBox41.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox41.Format = "{0:dd-MM-yyyy}"
		Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.903R), Telerik.Reporting.Drawing.Unit.Cm(2.338R))
		Me.TextBox41.Name = "TextBox41"
		Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox41.StyleName = "Caption"
		Me.TextBox41.Value = "= Fields.SA_Date"
		'
		'TextBox40
		'
		Me.TextBox40.CanGrow = True
		Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.517R), Telerik.Reporting.Drawing.Unit.Cm(1.903R))
		Me.TextBox40.Name = "TextBox40"
		Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.329R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox40.Style.Font.Bold = True
		Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox40.StyleName = "Caption"
		Me.TextBox40.Value = "เลขที่บิล/No :"
		'
		'TextBox39
		'
		Me.TextBox39.CanGrow = True
		Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.517R), Telerik.Reporting.Drawing.Unit.Cm(2.338R))
		Me.TextBox39.Name = "TextBox39"
		Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.328R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox39.Style.Font.Bold = True
		Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox39.StyleName = "Caption"
		Me.TextBox39.Value = "วันที่/Date :"
		'
		'TextBox38
		'
		Me.TextBox38.CanGrow = True
		Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.903R), Telerik.Reporting.Drawing.Unit.Cm(1.903R))
		Me.TextBox38.Name = "TextBox38"
		Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox38.StyleName = "Caption"
		Me.TextBox38.Value = "= Fields.SA_ID"
		'
		'TextBox14
		'
		Me.TextBox14.CanGrow = True
		Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.903R), Telerik.Reporting.Drawing.Unit.Cm(3.203R))
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox14.StyleName = "Caption"
		Me.TextBox14.Value = "= Fields.PO_Number"
		'
		'TextBox18
		'
		Me.TextBox18.CanGrow = True
		Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.858R), Telerik.Reporting.Drawing.Unit.Cm(3.603R))
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.988R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox18.Style.Font.Bold = True
		Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox18.StyleName = "Caption"
		Me.TextBox18.Value = "PO/Date :"
		'
		'TextBox43
		'
		Me.TextBox43.CanGrow = True
		Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.517R), Telerik.Reporting.Drawing.Unit.Cm(3.203R))
		Me.TextBox43.Name = "TextBox43"
		Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.329R), Telerik.Reporting.Drawing.Unit.Cm(0.365R))
		Me.TextBox43.Style.Font.Bold = True
		Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox43.StyleName = "Caption"
		Me.TextBox43.Value = "PO/NO :"
		'
		'Txt_PO_Date_RV
		'
		Me.Txt_PO_Date_RV.CanGrow = True
		Me.Txt_PO_Date_RV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.903R), Telerik.Reporting.Drawing.Unit.Cm(3.603R))
		Me.Txt_PO_Date_RV.Name = "Txt_PO_Date_RV"
		Me.Txt_PO_Date_RV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.365R))
		Me.Txt_PO_Date_RV.StyleName = "Caption"
		Me.Txt_PO_Date_RV.Value = "= Fields.PO_Date_RV"
		'
		'PictureBox1
		'
		Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.067R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.PictureBox1.MimeType = ""
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.92R), Telerik.Reporting.Drawing.Unit.Cm(2.61R))
		Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
		Me.PictureBox1.Value = CType("= Fields.Pic", Object)
		'
		'TextBox47
		'
		Me.TextBox47.CanGrow = True
		Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.926R), Telerik.Reporting.Drawing.Unit.Cm(2.774R))
		Me.TextBox47.Name = "TextBox47"
		Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.218R), Telerik.Reporting.Drawing.Unit.Cm(0.397R))
		Me.TextBox47.StyleName = "Caption"
		Me.TextBox47.Value = "= Fields.FirstName + "" ""+ Fields.LastName"
		'
		'TextBox46
		'
		Me.TextBox46.CanGrow = True
		Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.517R), Telerik.Reporting.Drawing.Unit.Cm(2.774R))
		Me.TextBox46.Name = "TextBox46"
		Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.329R), Telerik.Reporting.Drawing.Unit.Cm(0.397R))
		Me.TextBox46.Style.Font.Bold = True
		Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox46.StyleName = "Caption"
		Me.TextBox46.Value = "ผู้ขาย/User :"
		'
		'TextBox45
		'
		Me.TextBox45.CanGrow = True
		Me.TextBox45.Culture = New System.Globalization.CultureInfo("th")
		Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.903R), Telerik.Reporting.Drawing.Unit.Cm(4.003R))
		Me.TextBox45.Name = "TextBox45"
		Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.961R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox45.StyleName = "Caption"
		Me.TextBox45.Value = "= Fields.SA_Pay_Date"
		'
		'TextBox48
		'
		Me.TextBox48.CanGrow = True
		Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.626R), Telerik.Reporting.Drawing.Unit.Cm(4.003R))
		Me.TextBox48.Name = "TextBox48"
		Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.22R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox48.Style.Font.Bold = True
		Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox48.StyleName = "Caption"
		Me.TextBox48.Value = "วันครบรอบชำระ"
		'
		'Txt_Shop_Tax_id
		'
		Me.Txt_Shop_Tax_id.CanGrow = True
		Me.Txt_Shop_Tax_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(1.485R))
		Me.Txt_Shop_Tax_id.Name = "Txt_Shop_Tax_id"
		Me.Txt_Shop_Tax_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Txt_Shop_Tax_id.StyleName = "Caption"
		Me.Txt_Shop_Tax_id.Value = "= Fields.Shop_Tax_ID"
		'
		'Txt_Shop_phone
		'
		Me.Txt_Shop_phone.CanGrow = True
		Me.Txt_Shop_phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.085R))
		Me.Txt_Shop_phone.Name = "Txt_Shop_phone"
		Me.Txt_Shop_phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Txt_Shop_phone.StyleName = "Caption"
		Me.Txt_Shop_phone.Value = "= """"+Fields.Shop_Phone+"" Email :""+ Fields.Shop_Email"
		'
		'Txt_Shop_Name
		'
		Me.Txt_Shop_Name.CanGrow = True
		Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
		Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
		Me.Txt_Shop_Name.Style.Font.Bold = True
		Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
		Me.Txt_Shop_Name.StyleName = "Caption"
		Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
		'
		'Txt_Shop_Add
		'
		Me.Txt_Shop_Add.CanGrow = True
		Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.685R))
		Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
		Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Txt_Shop_Add.StyleName = "Caption"
		Me.Txt_Shop_Add.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
		'
		'Lbl_Tax_Cus
		'
		Me.Lbl_Tax_Cus.CanGrow = True
		Me.Lbl_Tax_Cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.985R))
		Me.Lbl_Tax_Cus.Name = "Lbl_Tax_Cus"
		Me.Lbl_Tax_Cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.54R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Lbl_Tax_Cus.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Lbl_Tax_Cus.StyleName = "Caption"
		Me.Lbl_Tax_Cus.Value = "เลขผู้เสียภาษี :"
		'
		'Txt_Tax_Cus
		'
		Me.Txt_Tax_Cus.CanGrow = True
		Me.Txt_Tax_Cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(4.003R))
		Me.Txt_Tax_Cus.Name = "Txt_Tax_Cus"
		Me.Txt_Tax_Cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.46R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.Txt_Tax_Cus.StyleName = "Caption"
		Me.Txt_Tax_Cus.Value = "= Fields.Cus_Tax_ID"
		'
		'TextBox12
		'
		Me.TextBox12.CanGrow = True
		Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(3.185R))
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.46R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox12.StyleName = "Caption"
		Me.TextBox12.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2"
		'
		'TextBox20
		'
		Me.TextBox20.CanGrow = True
		Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(3.603R))
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.46R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox20.StyleName = "Caption"
		Me.TextBox20.Value = "= Fields.Cus_Phone+"" Email :""+ Fields.Cus_Email"
		'
		'TextBox27
		'
		Me.TextBox27.CanGrow = True
		Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.84R), Telerik.Reporting.Drawing.Unit.Cm(2.771R))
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
		Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.312R), Telerik.Reporting.Drawing.Unit.Cm(3.185R))
		Me.TextBox30.Name = "TextBox30"
		Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.228R), Telerik.Reporting.Drawing.Unit.Cm(0.382R))
		Me.TextBox30.Style.Font.Bold = True
		Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox30.StyleName = "Caption"
		Me.TextBox30.Value = "ที่อยู่ :"
		'
		'TextBox31
		'
		Me.TextBox31.CanGrow = True
		Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.85R), Telerik.Reporting.Drawing.Unit.Cm(3.585R))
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
		Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.771R))
		Me.TextBox32.Name = "TextBox32"
		Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.46R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox32.StyleName = "Caption"
		Me.TextBox32.Value = "= Fields.Cus_Name_Last"
		'
		'reportFooter
		'
		Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.468R)
		Me.reportFooter.Name = "reportFooter"
		'
		'detail
		'
		Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.689R)
		Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_IDDataTextBox, Me.prd_NameDataTextBox, Me.prd_QtyDataTextBox, Me.prd_UnitDataTextBox, Me.prd_DiscountDataTextBox, Me.prd_SaleDataTextBox, Me.total_Prd_SaleNexDataTextBox, Me.TextBox35})
		Me.detail.Name = "detail"
		'
		'prd_IDDataTextBox
		'
		Me.prd_IDDataTextBox.CanGrow = True
		Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.978R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
		Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.522R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
		Me.prd_IDDataTextBox.StyleName = "Data"
		Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
		'
		'prd_NameDataTextBox
		'
		Me.prd_NameDataTextBox.CanGrow = True
		Me.prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.prd_NameDataTextBox.Name = "prd_NameDataTextBox"
		Me.prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
		Me.prd_NameDataTextBox.StyleName = "Data"
		Me.prd_NameDataTextBox.Value = "= Fields.Prd_Name"
		'
		'prd_QtyDataTextBox
		'
		Me.prd_QtyDataTextBox.CanGrow = True
		Me.prd_QtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
		Me.prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.prd_QtyDataTextBox.Name = "prd_QtyDataTextBox"
		Me.prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.996R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
		Me.prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_QtyDataTextBox.StyleName = "Data"
		Me.prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
		'
		'prd_UnitDataTextBox
		'
		Me.prd_UnitDataTextBox.CanGrow = True
		Me.prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.46R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.prd_UnitDataTextBox.Name = "prd_UnitDataTextBox"
		Me.prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.34R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
		Me.prd_UnitDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_UnitDataTextBox.StyleName = "Data"
		Me.prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
		'
		'prd_DiscountDataTextBox
		'
		Me.prd_DiscountDataTextBox.CanGrow = True
		Me.prd_DiscountDataTextBox.Culture = New System.Globalization.CultureInfo("en")
		Me.prd_DiscountDataTextBox.Format = "{0:N2}"
		Me.prd_DiscountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.126R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.prd_DiscountDataTextBox.Name = "prd_DiscountDataTextBox"
		Me.prd_DiscountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
		Me.prd_DiscountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_DiscountDataTextBox.StyleName = "Data"
		Me.prd_DiscountDataTextBox.Value = "= Fields.Total_prd_Discount"
		'
		'prd_SaleDataTextBox
		'
		Me.prd_SaleDataTextBox.CanGrow = True
		Me.prd_SaleDataTextBox.Culture = New System.Globalization.CultureInfo("en")
		Me.prd_SaleDataTextBox.Format = "{0:N2}"
		Me.prd_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.prd_SaleDataTextBox.Name = "prd_SaleDataTextBox"
		Me.prd_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
		Me.prd_SaleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.prd_SaleDataTextBox.StyleName = "Data"
		Me.prd_SaleDataTextBox.Value = "= Fields.Prd_Sale"
		'
		'total_Prd_SaleNexDataTextBox
		'
		Me.total_Prd_SaleNexDataTextBox.CanGrow = True
		Me.total_Prd_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
		Me.total_Prd_SaleNexDataTextBox.Format = "{0:N2}"
		Me.total_Prd_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.111R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.total_Prd_SaleNexDataTextBox.Name = "total_Prd_SaleNexDataTextBox"
		Me.total_Prd_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
		Me.total_Prd_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.total_Prd_SaleNexDataTextBox.StyleName = "Data"
		Me.total_Prd_SaleNexDataTextBox.Value = "= Fields.Total_Prd_SaleNex"
		'
		'TextBox35
		'
		Me.TextBox35.CanGrow = True
		Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.131R), Telerik.Reporting.Drawing.Unit.Cm(0.079R))
		Me.TextBox35.Name = "TextBox35"
		Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.845R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
		Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox35.StyleName = "Data"
		Me.TextBox35.Value = "=RowNumber()"
		'
		'TextBox21
		'
		Me.TextBox21.CanGrow = True
		Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.485R))
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.TextBox21.StyleName = "Caption"
		Me.TextBox21.Value = "เลขผู้เสียภาษี :"
		'
		'Preview_Delivery_Note
		'
		Me.DataSource = Me.SqlDataSource1
		group1.GroupFooter = Me.labelsGroupFooterSection
		group1.GroupHeader = Me.labelsGroupHeaderSection
		group1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SA_ID"))
		group1.Name = "labelsGroup"
		group2.GroupFooter = Me.sA_IDGroupFooterSection
		group2.GroupHeader = Me.sA_IDGroupHeaderSection
		group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SA_ID"))
		group2.Name = "sA_IDGroup"
		Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.sA_IDGroupHeaderSection, Me.sA_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
		Me.Name = "Preview_Delivery_Note"
		Me.PageSettings.Landscape = False
		Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.Style.BackgroundColor = System.Drawing.Color.White
		styleRule9.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
		styleRule9.Style.Color = System.Drawing.Color.Black
		styleRule9.Style.Font.Bold = True
		styleRule9.Style.Font.Italic = False
		styleRule9.Style.Font.Name = "Tahoma"
		styleRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
		styleRule9.Style.Font.Strikeout = False
		styleRule9.Style.Font.Underline = False
		styleRule10.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
		styleRule10.Style.Color = System.Drawing.Color.Black
		styleRule10.Style.Font.Name = "Tahoma"
		styleRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		styleRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
		styleRule1.Style.Font.Name = "Tahoma"
		styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
		styleRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
		styleRule2.Style.Font.Name = "Tahoma"
		styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule9, styleRule10, styleRule1, styleRule2})
		Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.144R)
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	''' <summary>
	''' The query text is read from the resource file, so change it there. The connection uses
	''' integrated security, so it runs as the Windows account of the running process.
	''' </summary>
	Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
	''' <summary>
	''' This group breaks on SA_ID; its header holds the shop, bill and customer details, and its
	''' footer is hidden with near-zero height.
	''' </summary>
	Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
	''' <summary>
	''' Both groups break on SA_ID, and group1 is added first, so it is the outer group. Its footer
	''' therefore closes at the same break as the totals footer and comes after it.
	''' </summary>
	Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
	''' <summary>
	''' Repeats the column captions for each SA_ID value.
	''' </summary>
	Friend WithEvents sA_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
	''' <summary>
	''' Totals, remark and signature lines, printed once per SA_ID. SUM(Fields.Prd_Qty) here adds
	''' only that bill's rows.
	''' </summary>
	Friend WithEvents sA_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
	''' <summary>
	''' Holds the fixed page caption on the left. The right-anchored boxes show a page label,
	''' PageNumber, a slash and PageCount, so each page reads as "n / total".
	''' </summary>
	Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
	''' <summary>
	''' Has no items. It only reserves 0.386 cm at the bottom of every page.
	''' </summary>
	Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
	''' <summary>
	''' Has zero height and no items. All per-bill headings live in the SA_ID group headers instead.
	''' </summary>
	Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
	Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
	''' <summary>
	''' Prints one row per record. Each box shares its x position and width with its caption in
	''' sA_IDGroupHeaderSection, so a column must be moved in both sections together; for example,
	''' Qty sits at 10.3 cm with a width of 0.996 cm in both.
	''' </summary>
	Friend WithEvents detail As Telerik.Reporting.DetailSection
	Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
	Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
	''' <summary>
	''' Shows SA_Date as two-digit day, two-digit month and four-digit year, joined by hyphens,
	''' using the "en" culture.
	''' </summary>
	Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
	''' <summary>
	''' Shows the bill number from SA_ID, the same field both groups break on.
	''' </summary>
	Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
	Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
	Friend WithEvents prd_SaleCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
	Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_UnitCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_DiscountCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
	''' <summary>
	''' This caption and TextBox37 head the row-number column filled by TextBox35.
	''' </summary>
	Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
	Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_NameDataTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_QtyDataTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_UnitDataTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_DiscountDataTextBox As Telerik.Reporting.TextBox
	Friend WithEvents prd_SaleDataTextBox As Telerik.Reporting.TextBox
	Friend WithEvents total_Prd_SaleNexDataTextBox As Telerik.Reporting.TextBox
	''' <summary>
	''' Fills the No column using RowNumber().
	''' </summary>
	Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
	Friend WithEvents Txt_Total_TEXT As Telerik.Reporting.TextBox
	''' <summary>
	''' Shows SA_Total_Sale with N2 in the "en" culture, so 1234.5 prints as "1,234.50".
	''' </summary>
	Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
	''' <summary>
	''' This box, Txt_Vat, Txt_total_Vat_Next and Txt_Total_TEXT have empty values in the layout.
	''' Being Friend, code in the same assembly can assign them before rendering.
	''' </summary>
	Friend WithEvents Txt_Total_Ex_Vat As Telerik.Reporting.TextBox
	''' <summary>
	''' Adds SA_Discount and SA_Discou_Bill for the bill.
	''' </summary>
	Friend WithEvents Txt_Discount As Telerik.Reporting.TextBox
	Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
	''' <summary>
	''' Has no Format, unlike TextBox41, so the value prints in its default text form.
	''' </summary>
	Friend WithEvents Txt_PO_Date_RV As Telerik.Reporting.TextBox
	''' <summary>
	''' Sits at y 1.581 cm, between Ex Vat (1.131) and Grand Total (1.982), in the right-hand totals
	''' column.
	''' </summary>
	Friend WithEvents Txt_Vat As Telerik.Reporting.TextBox
	Friend WithEvents Txt_total_Vat_Next As Telerik.Reporting.TextBox
	''' <summary>
	''' Bound to Fields.Pic with an empty MimeType. ScaleProportional fits the image inside 2.92 ×
	''' 2.61 cm without changing its aspect ratio.
	''' </summary>
	Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
	''' <summary>
	''' Fixed caption printed in the page header on every page.
	''' </summary>
	Friend WithEvents Txt_Title_Bil As Telerik.Reporting.TextBox
	Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
	''' <summary>
	''' Shows SA_Pay_Date with the "th" culture and no Format, while TextBox41 uses "en" with an
	''' explicit date pattern.
	''' </summary>
	Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
	Friend WithEvents Lbl_Total_Ex_Vat As Telerik.Reporting.TextBox
	Friend WithEvents Lbl_total_Vat_Next As Telerik.Reporting.TextBox
	Friend WithEvents Lbl_Vat As Telerik.Reporting.TextBox
	Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
	''' <summary>
	''' Prefixes SA_Remark with a caption. It overrides the Title style to 10 pt, not bold.
	''' </summary>
	Friend WithEvents Txt_Remark As Telerik.Reporting.TextBox
	Friend WithEvents Txt_Shop_Tax_id As Telerik.Reporting.TextBox
	''' <summary>
	''' Joins Shop_Phone and Shop_Email around an " Email :" label.
	''' </summary>
	Friend WithEvents Txt_Shop_phone As Telerik.Reporting.TextBox
	Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
	Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
	Friend WithEvents Lbl_Tax_Cus As Telerik.Reporting.TextBox
	Friend WithEvents Txt_Tax_Cus As Telerik.Reporting.TextBox
	Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
	Friend WithEvents Lbl_RCV As Telerik.Reporting.TextBox
	Friend WithEvents Lbl_Pay As Telerik.Reporting.TextBox
	Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
	''' <summary>
	''' Shape1 and Shape2 on the left, and Shape4 and Shape5 on the right, are dotted signature
	''' lines at y 3.4 cm. The sender and receiver captions and the date captions sit just below
	''' them, at 3.585 cm.
	''' </summary>
	Friend WithEvents Shape1 As Telerik.Reporting.Shape
	Friend WithEvents Shape2 As Telerik.Reporting.Shape
	Friend WithEvents Shape4 As Telerik.Reporting.Shape
	Friend WithEvents Shape5 As Telerik.Reporting.Shape
	Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
	''' <summary>
	''' Sums Prd_Qty over the current bill with N2, so quantities 2 and 3 print as "5.00".
	''' </summary>
	Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
	''' <summary>
	''' Caption for Txt_Shop_Tax_id. It starts at 3.1 cm and is 2.2 cm wide, so it ends at 5.3 cm,
	''' exactly where the value box begins.
	''' </summary>
	Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
End Class
