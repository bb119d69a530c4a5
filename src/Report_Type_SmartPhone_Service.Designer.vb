Partial Class Report_Type_SmartPhone_Service

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.cap_MMMM_yyyyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_TypeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_BranTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Qty_CountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_CostTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_Price_NextTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_Price_Vat_NextTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BalanchTextBox = New Telerik.Reporting.TextBox()
        Me.MMMM_yyyyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_TypeDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_BranDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Qty_CountDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_CostDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_Price_NextDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_Price_Vat_NextDataTextBox = New Telerik.Reporting.TextBox()
        Me.BalanchDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_BalanchFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_BalanchFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Txt_Shop_Phone, Me.TextBox37, Me.txt_Date1, Me.txt_Date2, Me.cap_MMMM_yyyyTextBox, Me.cap_Prd_TypeTextBox, Me.cap_Prd_BranTextBox, Me.cap_Prd_NameTextBox, Me.cap_Qty_CountTextBox, Me.cap_Total_CostTextBox, Me.cap_Total_Price_NextTextBox, Me.cap_Total_Price_Vat_NextTextBox, Me.cap_BalanchTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.MMMM_yyyyDataTextBox, Me.Prd_TypeDataTextBox, Me.Prd_BranDataTextBox, Me.Prd_NameDataTextBox, Me.Qty_CountDataTextBox, Me.Total_CostDataTextBox, Me.Total_Price_NextDataTextBox, Me.Total_Price_Vat_NextDataTextBox, Me.BalanchDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_BalanchFooterTextBox, Me.lbl_SUM_BalanchFooterTextBox})
        Me.reportFooter.Name = "reportFooter"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานตามรุ่นเครื่อง"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_MMMM_yyyyTextBox
        '
        Me.cap_MMMM_yyyyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_MMMM_yyyyTextBox.Name = "cap_MMMM_yyyyTextBox"
        Me.cap_MMMM_yyyyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_MMMM_yyyyTextBox.Style.Font.Bold = True
        Me.cap_MMMM_yyyyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_MMMM_yyyyTextBox.Value = "เดือน"
        '
        'cap_Prd_TypeTextBox
        '
        Me.cap_Prd_TypeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Prd_TypeTextBox.Name = "cap_Prd_TypeTextBox"
        Me.cap_Prd_TypeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_TypeTextBox.Style.Font.Bold = True
        Me.cap_Prd_TypeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_TypeTextBox.Value = "ประเภท"
        '
        'cap_Prd_BranTextBox
        '
        Me.cap_Prd_BranTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Prd_BranTextBox.Name = "cap_Prd_BranTextBox"
        Me.cap_Prd_BranTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_BranTextBox.Style.Font.Bold = True
        Me.cap_Prd_BranTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_BranTextBox.Value = "ยี่ห้อ"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "รุ่น"
        '
        'cap_Qty_CountTextBox
        '
        Me.cap_Qty_CountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Qty_CountTextBox.Name = "cap_Qty_CountTextBox"
        Me.cap_Qty_CountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Qty_CountTextBox.Style.Font.Bold = True
        Me.cap_Qty_CountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Qty_CountTextBox.Value = "จำนวน"
        '
        'cap_Total_CostTextBox
        '
        Me.cap_Total_CostTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Total_CostTextBox.Name = "cap_Total_CostTextBox"
        Me.cap_Total_CostTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_CostTextBox.Style.Font.Bold = True
        Me.cap_Total_CostTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_CostTextBox.Value = "ทุน"
        '
        'cap_Total_Price_NextTextBox
        '
        Me.cap_Total_Price_NextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Total_Price_NextTextBox.Name = "cap_Total_Price_NextTextBox"
        Me.cap_Total_Price_NextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_Price_NextTextBox.Style.Font.Bold = True
        Me.cap_Total_Price_NextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_Price_NextTextBox.Value = "ขาย"
        '
        'cap_Total_Price_Vat_NextTextBox
        '
        Me.cap_Total_Price_Vat_NextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Total_Price_Vat_NextTextBox.Name = "cap_Total_Price_Vat_NextTextBox"
        Me.cap_Total_Price_Vat_NextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_Price_Vat_NextTextBox.Style.Font.Bold = True
        Me.cap_Total_Price_Vat_NextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_Price_Vat_NextTextBox.Value = "สุทธิ"
        '
        'cap_BalanchTextBox
        '
        Me.cap_BalanchTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_BalanchTextBox.Name = "cap_BalanchTextBox"
        Me.cap_BalanchTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BalanchTextBox.Style.Font.Bold = True
        Me.cap_BalanchTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BalanchTextBox.Value = "กำไร"
        '
        'MMMM_yyyyDataTextBox
        '
        Me.MMMM_yyyyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.MMMM_yyyyDataTextBox.Name = "MMMM_yyyyDataTextBox"
        Me.MMMM_yyyyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.MMMM_yyyyDataTextBox.Value = "= Fields.MMMM_yyyy"
        '
        'Prd_TypeDataTextBox
        '
        Me.Prd_TypeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_TypeDataTextBox.Name = "Prd_TypeDataTextBox"
        Me.Prd_TypeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_TypeDataTextBox.Value = "= Fields.Prd_Type"
        '
        'Prd_BranDataTextBox
        '
        Me.Prd_BranDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_BranDataTextBox.Name = "Prd_BranDataTextBox"
        Me.Prd_BranDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_BranDataTextBox.Value = "= Fields.Prd_Bran"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Qty_CountDataTextBox
        '
        Me.Qty_CountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Qty_CountDataTextBox.Name = "Qty_CountDataTextBox"
        Me.Qty_CountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Qty_CountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Qty_CountDataTextBox.Format = "{0:N2}"
        Me.Qty_CountDataTextBox.Value = "= Fields.Qty_Count"
        '
        'Total_CostDataTextBox
        '
        Me.Total_CostDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_CostDataTextBox.Name = "Total_CostDataTextBox"
        Me.Total_CostDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_CostDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_CostDataTextBox.Format = "{0:N2}"
        Me.Total_CostDataTextBox.Value = "= Fields.Total_Cost"
        '
        'Total_Price_NextDataTextBox
        '
        Me.Total_Price_NextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_Price_NextDataTextBox.Name = "Total_Price_NextDataTextBox"
        Me.Total_Price_NextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_Price_NextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_Price_NextDataTextBox.Format = "{0:N2}"
        Me.Total_Price_NextDataTextBox.Value = "= Fields.Total_Price_Next"
        '
        'Total_Price_Vat_NextDataTextBox
        '
        Me.Total_Price_Vat_NextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_Price_Vat_NextDataTextBox.Name = "Total_Price_Vat_NextDataTextBox"
        Me.Total_Price_Vat_NextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_Price_Vat_NextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_Price_Vat_NextDataTextBox.Format = "{0:N2}"
        Me.Total_Price_Vat_NextDataTextBox.Value = "= Fields.Total_Price_Vat_Next"
        '
        'BalanchDataTextBox
        '
        Me.BalanchDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BalanchDataTextBox.Name = "BalanchDataTextBox"
        Me.BalanchDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BalanchDataTextBox.Value = "= Fields.Balanch"
        '
        'SUM_BalanchFooterTextBox
        '
        Me.SUM_BalanchFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_BalanchFooterTextBox.Name = "SUM_BalanchFooterTextBox"
        Me.SUM_BalanchFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_BalanchFooterTextBox.Style.Font.Bold = True
        Me.SUM_BalanchFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_BalanchFooterTextBox.Format = "{0:N2}"
        Me.SUM_BalanchFooterTextBox.Value = "= Sum(Fields.Balanch)"
        '
        'lbl_SUM_BalanchFooterTextBox
        '
        Me.lbl_SUM_BalanchFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_BalanchFooterTextBox.Name = "lbl_SUM_BalanchFooterTextBox"
        Me.lbl_SUM_BalanchFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_BalanchFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_BalanchFooterTextBox.Value = "รวมกำไร"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Type_SmartPhone_Service
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Type_SmartPhone_Service"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        TextStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase))})
        TextStyle.Style.Font.Name = "Tahoma"
        TextStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {TextStyle})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_MMMM_yyyyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_TypeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_BranTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Qty_CountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_CostTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_Price_NextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_Price_Vat_NextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BalanchTextBox As Telerik.Reporting.TextBox
    Friend WithEvents MMMM_yyyyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_TypeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_BranDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Qty_CountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_CostDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_Price_NextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_Price_Vat_NextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BalanchDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_BalanchFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_BalanchFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
