Partial Class Report_bill_em_score_detail

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.cap_QR_billTextBox = New Telerik.Reporting.TextBox()
        Me.cap_QR_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_category_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_QR_DetailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score2TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score3TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score4TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score5TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_AVG_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Evaluation_ResultTextBox = New Telerik.Reporting.TextBox()
        Me.QR_billDataTextBox = New Telerik.Reporting.TextBox()
        Me.QR_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.category_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.QR_DetailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Score1DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score2DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score3DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score4DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score5DataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_AVG_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Evaluation_ResultDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_Grand_AVGFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Total_Grand_AVGFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Panel_total_score = New Telerik.Reporting.Panel()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Lbl_From_Day, Me.Txt_From_Day, Me.cap_QR_billTextBox, Me.cap_QR_dateTHTextBox, Me.cap_Em_NameTextBox, Me.cap_category_nameTextBox, Me.cap_QR_DetailTextBox, Me.cap_Score1TextBox, Me.cap_Score2TextBox, Me.cap_Score3TextBox, Me.cap_Score4TextBox, Me.cap_Score5TextBox, Me.cap_Total_AVG_detailTextBox, Me.cap_Evaluation_ResultTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.QR_billDataTextBox, Me.QR_dateTHDataTextBox, Me.Em_NameDataTextBox, Me.category_nameDataTextBox, Me.QR_DetailDataTextBox, Me.Score1DataTextBox, Me.Score2DataTextBox, Me.Score3DataTextBox, Me.Score4DataTextBox, Me.Score5DataTextBox, Me.Total_AVG_detailDataTextBox, Me.Evaluation_ResultDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel_total_score})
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
        Me.titleTextBox.Value = "ใบประเมินพนักงาน"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_From_Day.Value = "ช่วงวันที่"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_QR_billTextBox
        '
        Me.cap_QR_billTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_QR_billTextBox.Name = "cap_QR_billTextBox"
        Me.cap_QR_billTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_QR_billTextBox.Style.Font.Bold = True
        Me.cap_QR_billTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_QR_billTextBox.Value = "เลขที่"
        '
        'cap_QR_dateTHTextBox
        '
        Me.cap_QR_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_QR_dateTHTextBox.Name = "cap_QR_dateTHTextBox"
        Me.cap_QR_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_QR_dateTHTextBox.Style.Font.Bold = True
        Me.cap_QR_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_QR_dateTHTextBox.Value = "วันที่"
        '
        'cap_Em_NameTextBox
        '
        Me.cap_Em_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.616R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_NameTextBox.Name = "cap_Em_NameTextBox"
        Me.cap_Em_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_NameTextBox.Style.Font.Bold = True
        Me.cap_Em_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_NameTextBox.Value = "พนักงาน"
        '
        'cap_category_nameTextBox
        '
        Me.cap_category_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_category_nameTextBox.Name = "cap_category_nameTextBox"
        Me.cap_category_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_category_nameTextBox.Style.Font.Bold = True
        Me.cap_category_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_category_nameTextBox.Value = "แผนก"
        '
        'cap_QR_DetailTextBox
        '
        Me.cap_QR_DetailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.232R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_QR_DetailTextBox.Name = "cap_QR_DetailTextBox"
        Me.cap_QR_DetailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_QR_DetailTextBox.Style.Font.Bold = True
        Me.cap_QR_DetailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_QR_DetailTextBox.Value = "หัวข้อประเมิน"
        '
        'cap_Score1TextBox
        '
        Me.cap_Score1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score1TextBox.Name = "cap_Score1TextBox"
        Me.cap_Score1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score1TextBox.Style.Font.Bold = True
        Me.cap_Score1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score1TextBox.Value = "1"
        '
        'cap_Score2TextBox
        '
        Me.cap_Score2TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score2TextBox.Name = "cap_Score2TextBox"
        Me.cap_Score2TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score2TextBox.Style.Font.Bold = True
        Me.cap_Score2TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score2TextBox.Value = "2"
        '
        'cap_Score3TextBox
        '
        Me.cap_Score3TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score3TextBox.Name = "cap_Score3TextBox"
        Me.cap_Score3TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score3TextBox.Style.Font.Bold = True
        Me.cap_Score3TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score3TextBox.Value = "3"
        '
        'cap_Score4TextBox
        '
        Me.cap_Score4TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.464R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score4TextBox.Name = "cap_Score4TextBox"
        Me.cap_Score4TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score4TextBox.Style.Font.Bold = True
        Me.cap_Score4TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score4TextBox.Value = "4"
        '
        'cap_Score5TextBox
        '
        Me.cap_Score5TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score5TextBox.Name = "cap_Score5TextBox"
        Me.cap_Score5TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score5TextBox.Style.Font.Bold = True
        Me.cap_Score5TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score5TextBox.Value = "5"
        '
        'cap_Total_AVG_detailTextBox
        '
        Me.cap_Total_AVG_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.08R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Total_AVG_detailTextBox.Name = "cap_Total_AVG_detailTextBox"
        Me.cap_Total_AVG_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_AVG_detailTextBox.Style.Font.Bold = True
        Me.cap_Total_AVG_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_AVG_detailTextBox.Value = "เฉลี่ย"
        '
        'cap_Evaluation_ResultTextBox
        '
        Me.cap_Evaluation_ResultTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.388R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Evaluation_ResultTextBox.Name = "cap_Evaluation_ResultTextBox"
        Me.cap_Evaluation_ResultTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Evaluation_ResultTextBox.Style.Font.Bold = True
        Me.cap_Evaluation_ResultTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Evaluation_ResultTextBox.Value = "ผลประเมิน"
        '
        'QR_billDataTextBox
        '
        Me.QR_billDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.QR_billDataTextBox.Name = "QR_billDataTextBox"
        Me.QR_billDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.QR_billDataTextBox.Value = "= Fields.QR_bill"
        '
        'QR_dateTHDataTextBox
        '
        Me.QR_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.QR_dateTHDataTextBox.Name = "QR_dateTHDataTextBox"
        Me.QR_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.QR_dateTHDataTextBox.Value = "= Fields.QR_dateTH"
        '
        'Em_NameDataTextBox
        '
        Me.Em_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.616R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_NameDataTextBox.Name = "Em_NameDataTextBox"
        Me.Em_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_NameDataTextBox.Value = "= Fields.Em_Name"
        '
        'category_nameDataTextBox
        '
        Me.category_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.category_nameDataTextBox.Name = "category_nameDataTextBox"
        Me.category_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.category_nameDataTextBox.Value = "= Fields.category_name"
        '
        'QR_DetailDataTextBox
        '
        Me.QR_DetailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.232R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.QR_DetailDataTextBox.Name = "QR_DetailDataTextBox"
        Me.QR_DetailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.QR_DetailDataTextBox.Value = "= Fields.QR_Detail"
        '
        'Score1DataTextBox
        '
        Me.Score1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score1DataTextBox.Name = "Score1DataTextBox"
        Me.Score1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score1DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score1DataTextBox.Format = "{0:N2}"
        Me.Score1DataTextBox.Value = "= Fields.Score1"
        '
        'Score2DataTextBox
        '
        Me.Score2DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score2DataTextBox.Name = "Score2DataTextBox"
        Me.Score2DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score2DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score2DataTextBox.Format = "{0:N2}"
        Me.Score2DataTextBox.Value = "= Fields.Score2"
        '
        'Score3DataTextBox
        '
        Me.Score3DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score3DataTextBox.Name = "Score3DataTextBox"
        Me.Score3DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score3DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score3DataTextBox.Format = "{0:N2}"
        Me.Score3DataTextBox.Value = "= Fields.Score3"
        '
        'Score4DataTextBox
        '
        Me.Score4DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.464R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score4DataTextBox.Name = "Score4DataTextBox"
        Me.Score4DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score4DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score4DataTextBox.Format = "{0:N2}"
        Me.Score4DataTextBox.Value = "= Fields.Score4"
        '
        'Score5DataTextBox
        '
        Me.Score5DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score5DataTextBox.Name = "Score5DataTextBox"
        Me.Score5DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score5DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score5DataTextBox.Format = "{0:N2}"
        Me.Score5DataTextBox.Value = "= Fields.Score5"
        '
        'Total_AVG_detailDataTextBox
        '
        Me.Total_AVG_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_AVG_detailDataTextBox.Name = "Total_AVG_detailDataTextBox"
        Me.Total_AVG_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_AVG_detailDataTextBox.Value = "= Fields.Total_AVG_detail"
        '
        'Evaluation_ResultDataTextBox
        '
        Me.Evaluation_ResultDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.388R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Evaluation_ResultDataTextBox.Name = "Evaluation_ResultDataTextBox"
        Me.Evaluation_ResultDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Evaluation_ResultDataTextBox.Value = "= Fields.Evaluation_Result"
        '
        'Total_Grand_AVGFooterTextBox
        '
        Me.Total_Grand_AVGFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_Grand_AVGFooterTextBox.Name = "Total_Grand_AVGFooterTextBox"
        Me.Total_Grand_AVGFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_Grand_AVGFooterTextBox.Style.Font.Bold = True
        Me.Total_Grand_AVGFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_Grand_AVGFooterTextBox.Format = "{0:N2}"
        Me.Total_Grand_AVGFooterTextBox.Value = "= Fields.Total_Grand_AVG"
        '
        'lbl_Total_Grand_AVGFooterTextBox
        '
        Me.lbl_Total_Grand_AVGFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Total_Grand_AVGFooterTextBox.Name = "lbl_Total_Grand_AVGFooterTextBox"
        Me.lbl_Total_Grand_AVGFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_Grand_AVGFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Total_Grand_AVGFooterTextBox.Value = "คะแนนเฉลี่ยรวม"
        '
        'Panel_total_score
        '
        Me.Panel_total_score.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Total_Grand_AVGFooterTextBox, Me.lbl_Total_Grand_AVGFooterTextBox})
        Me.Panel_total_score.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel_total_score.Name = "Panel_total_score"
        Me.Panel_total_score.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_bill_em_score_detail
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_bill_em_score_detail"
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
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_QR_billTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_QR_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_category_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_QR_DetailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score2TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score3TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score4TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score5TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_AVG_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Evaluation_ResultTextBox As Telerik.Reporting.TextBox
    Friend WithEvents QR_billDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents QR_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents category_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents QR_DetailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score2DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score3DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score4DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score5DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_AVG_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Evaluation_ResultDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_Grand_AVGFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Total_Grand_AVGFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Panel_total_score As Telerik.Reporting.Panel
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
