Partial Class Report_Recive_Prd

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.cap_Rcv_DateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Rcv_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Rcv_DL_inv_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_CosTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_Prd_CosTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_DateDataTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_DL_inv_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_CosDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_Prd_CosDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_T_cos = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_cos = New Telerik.Reporting.TextBox()
        Me.Txt_T_Discount = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Discount = New Telerik.Reporting.TextBox()
        Me.Txt_T_Net = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Net = New Telerik.Reporting.TextBox()
        Me.Txt_T_Vat = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Vat = New Telerik.Reporting.TextBox()
        Me.Txt_T_Vat_Net = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Vat_Net = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.txt_Date1, Me.txt_Date2, Me.cap_Rcv_DateTextBox, Me.cap_Rcv_IDTextBox, Me.cap_DL_NameTextBox, Me.cap_Rcv_DL_inv_IDTextBox, Me.cap_Prd_IDTextBox, Me.cap_Prd_NameTextBox, Me.cap_Prd_QtyTextBox, Me.cap_Prd_UnitTextBox, Me.cap_Prd_CosTextBox, Me.cap_Total_Prd_CosTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Rcv_DateDataTextBox, Me.Rcv_IDDataTextBox, Me.DL_NameDataTextBox, Me.Rcv_DL_inv_IDDataTextBox, Me.Prd_IDDataTextBox, Me.Prd_NameDataTextBox, Me.Prd_QtyDataTextBox, Me.Prd_UnitDataTextBox, Me.Prd_CosDataTextBox, Me.Total_Prd_CosDataTextBox})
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
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_T_cos, Me.lbl_Txt_T_cos, Me.Txt_T_Discount, Me.lbl_Txt_T_Discount, Me.Txt_T_Net, Me.lbl_Txt_T_Net, Me.Txt_T_Vat, Me.lbl_Txt_T_Vat, Me.Txt_T_Vat_Net, Me.lbl_Txt_T_Vat_Net})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานรับสินค้า"
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Rcv_DateTextBox
        '
        Me.cap_Rcv_DateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_DateTextBox.Name = "cap_Rcv_DateTextBox"
        Me.cap_Rcv_DateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_DateTextBox.Style.Font.Bold = True
        Me.cap_Rcv_DateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_DateTextBox.Value = "วันที่"
        '
        'cap_Rcv_IDTextBox
        '
        Me.cap_Rcv_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_IDTextBox.Name = "cap_Rcv_IDTextBox"
        Me.cap_Rcv_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_IDTextBox.Style.Font.Bold = True
        Me.cap_Rcv_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_IDTextBox.Value = "เลขที่"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ผู้จำหน่าย"
        '
        'cap_Rcv_DL_inv_IDTextBox
        '
        Me.cap_Rcv_DL_inv_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_DL_inv_IDTextBox.Name = "cap_Rcv_DL_inv_IDTextBox"
        Me.cap_Rcv_DL_inv_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_DL_inv_IDTextBox.Style.Font.Bold = True
        Me.cap_Rcv_DL_inv_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_DL_inv_IDTextBox.Value = "เลขที่ใบกำกับ"
        '
        'cap_Prd_IDTextBox
        '
        Me.cap_Prd_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_IDTextBox.Name = "cap_Prd_IDTextBox"
        Me.cap_Prd_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_IDTextBox.Style.Font.Bold = True
        Me.cap_Prd_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_IDTextBox.Value = "รหัส"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "สินค้า"
        '
        'cap_Prd_QtyTextBox
        '
        Me.cap_Prd_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_QtyTextBox.Name = "cap_Prd_QtyTextBox"
        Me.cap_Prd_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_QtyTextBox.Style.Font.Bold = True
        Me.cap_Prd_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_QtyTextBox.Value = "จำนวน"
        '
        'cap_Prd_UnitTextBox
        '
        Me.cap_Prd_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_UnitTextBox.Name = "cap_Prd_UnitTextBox"
        Me.cap_Prd_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_UnitTextBox.Style.Font.Bold = True
        Me.cap_Prd_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_UnitTextBox.Value = "หน่วย"
        '
        'cap_Prd_CosTextBox
        '
        Me.cap_Prd_CosTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_CosTextBox.Name = "cap_Prd_CosTextBox"
        Me.cap_Prd_CosTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_CosTextBox.Style.Font.Bold = True
        Me.cap_Prd_CosTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_CosTextBox.Value = "ทุน"
        '
        'cap_Total_Prd_CosTextBox
        '
        Me.cap_Total_Prd_CosTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Total_Prd_CosTextBox.Name = "cap_Total_Prd_CosTextBox"
        Me.cap_Total_Prd_CosTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_Prd_CosTextBox.Style.Font.Bold = True
        Me.cap_Total_Prd_CosTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_Prd_CosTextBox.Value = "รวม"
        '
        'Rcv_DateDataTextBox
        '
        Me.Rcv_DateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_DateDataTextBox.Name = "Rcv_DateDataTextBox"
        Me.Rcv_DateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_DateDataTextBox.Value = "= Fields.Rcv_Date"
        '
        'Rcv_IDDataTextBox
        '
        Me.Rcv_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_IDDataTextBox.Name = "Rcv_IDDataTextBox"
        Me.Rcv_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_IDDataTextBox.Value = "= Fields.Rcv_ID"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'Rcv_DL_inv_IDDataTextBox
        '
        Me.Rcv_DL_inv_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_DL_inv_IDDataTextBox.Name = "Rcv_DL_inv_IDDataTextBox"
        Me.Rcv_DL_inv_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_DL_inv_IDDataTextBox.Value = "= Fields.Rcv_DL_inv_ID"
        '
        'Prd_IDDataTextBox
        '
        Me.Prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_IDDataTextBox.Name = "Prd_IDDataTextBox"
        Me.Prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Prd_QtyDataTextBox
        '
        Me.Prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_QtyDataTextBox.Name = "Prd_QtyDataTextBox"
        Me.Prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_QtyDataTextBox.Format = "{0:N2}"
        Me.Prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'Prd_UnitDataTextBox
        '
        Me.Prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_UnitDataTextBox.Name = "Prd_UnitDataTextBox"
        Me.Prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
        '
        'Prd_CosDataTextBox
        '
        Me.Prd_CosDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_CosDataTextBox.Name = "Prd_CosDataTextBox"
        Me.Prd_CosDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_CosDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_CosDataTextBox.Format = "{0:N2}"
        Me.Prd_CosDataTextBox.Value = "= Fields.Prd_Cos"
        '
        'Total_Prd_CosDataTextBox
        '
        Me.Total_Prd_CosDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_Prd_CosDataTextBox.Name = "Total_Prd_CosDataTextBox"
        Me.Total_Prd_CosDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_Prd_CosDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_Prd_CosDataTextBox.Format = "{0:N2}"
        Me.Total_Prd_CosDataTextBox.Value = "= Fields.Total_Prd_Cos"
        '
        'Txt_T_cos
        '
        Me.Txt_T_cos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_T_cos.Name = "Txt_T_cos"
        Me.Txt_T_cos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_cos.Style.Font.Bold = True
        Me.Txt_T_cos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_cos
        '
        Me.lbl_Txt_T_cos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Txt_T_cos.Name = "lbl_Txt_T_cos"
        Me.lbl_Txt_T_cos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_cos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_cos.Value = "รวมทุน"
        '
        'Txt_T_Discount
        '
        Me.Txt_T_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Discount.Name = "Txt_T_Discount"
        Me.Txt_T_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Discount.Style.Font.Bold = True
        Me.Txt_T_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Discount
        '
        Me.lbl_Txt_T_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Discount.Name = "lbl_Txt_T_Discount"
        Me.lbl_Txt_T_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Discount.Value = "ส่วนลด"
        '
        'Txt_T_Net
        '
        Me.Txt_T_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_T_Net.Name = "Txt_T_Net"
        Me.Txt_T_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Net.Style.Font.Bold = True
        Me.Txt_T_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Net
        '
        Me.lbl_Txt_T_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_Txt_T_Net.Name = "lbl_Txt_T_Net"
        Me.lbl_Txt_T_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Net.Value = "หลังหักส่วนลด"
        '
        'Txt_T_Vat
        '
        Me.Txt_T_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Txt_T_Vat.Name = "Txt_T_Vat"
        Me.Txt_T_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Vat.Style.Font.Bold = True
        Me.Txt_T_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Vat
        '
        Me.lbl_Txt_T_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.lbl_Txt_T_Vat.Name = "lbl_Txt_T_Vat"
        Me.lbl_Txt_T_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Vat.Value = "ภาษีมูลค่าเพิ่ม"
        '
        'Txt_T_Vat_Net
        '
        Me.Txt_T_Vat_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.Txt_T_Vat_Net.Name = "Txt_T_Vat_Net"
        Me.Txt_T_Vat_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Vat_Net.Style.Font.Bold = True
        Me.Txt_T_Vat_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Vat_Net
        '
        Me.lbl_Txt_T_Vat_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.lbl_Txt_T_Vat_Net.Name = "lbl_Txt_T_Vat_Net"
        Me.lbl_Txt_T_Vat_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Vat_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Vat_Net.Value = "ยอดสุทธิ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Recive_Prd
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Recive_Prd"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_DateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_DL_inv_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_CosTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_Prd_CosTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_DateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_DL_inv_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_CosDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_Prd_CosDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_cos As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_cos As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Discount As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Discount As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Net As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Net As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Vat As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Vat As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Vat_Net As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Vat_Net As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
