Partial Class Report_contac_score_detail

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.cap_ct_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_groupTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_conectTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SF_DetailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score2TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score3TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score4TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score5TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_score_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_AVG_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Evaluation_Result_detailTextBox = New Telerik.Reporting.TextBox()
        Me.ct_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_groupDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_conectDataTextBox = New Telerik.Reporting.TextBox()
        Me.SF_DetailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Score1DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score2DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score3DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score4DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score5DataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_score_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_AVG_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Evaluation_Result_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_ct_nameTextBox, Me.cap_ct_groupTextBox, Me.cap_ct_conectTextBox, Me.cap_SF_DetailTextBox, Me.cap_Score1TextBox, Me.cap_Score2TextBox, Me.cap_Score3TextBox, Me.cap_Score4TextBox, Me.cap_Score5TextBox, Me.cap_Total_score_detailTextBox, Me.cap_Total_AVG_detailTextBox, Me.cap_Evaluation_Result_detailTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ct_nameDataTextBox, Me.ct_groupDataTextBox, Me.ct_conectDataTextBox, Me.SF_DetailDataTextBox, Me.Score1DataTextBox, Me.Score2DataTextBox, Me.Score3DataTextBox, Me.Score4DataTextBox, Me.Score5DataTextBox, Me.Total_score_detailDataTextBox, Me.Total_AVG_detailDataTextBox, Me.Evaluation_Result_detailDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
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
        Me.titleTextBox.Value = "รายละเอียดผลประเมินผู้ติดต่อ"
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
        'cap_ct_nameTextBox
        '
        Me.cap_ct_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_nameTextBox.Name = "cap_ct_nameTextBox"
        Me.cap_ct_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_nameTextBox.Style.Font.Bold = True
        Me.cap_ct_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_nameTextBox.Value = "ผู้ติดต่อ"
        '
        'cap_ct_groupTextBox
        '
        Me.cap_ct_groupTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_groupTextBox.Name = "cap_ct_groupTextBox"
        Me.cap_ct_groupTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_groupTextBox.Style.Font.Bold = True
        Me.cap_ct_groupTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_groupTextBox.Value = "กลุ่ม"
        '
        'cap_ct_conectTextBox
        '
        Me.cap_ct_conectTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.616R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_conectTextBox.Name = "cap_ct_conectTextBox"
        Me.cap_ct_conectTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_conectTextBox.Style.Font.Bold = True
        Me.cap_ct_conectTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_conectTextBox.Value = "ติดต่อ"
        '
        'cap_SF_DetailTextBox
        '
        Me.cap_SF_DetailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_SF_DetailTextBox.Name = "cap_SF_DetailTextBox"
        Me.cap_SF_DetailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SF_DetailTextBox.Style.Font.Bold = True
        Me.cap_SF_DetailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SF_DetailTextBox.Value = "หัวข้อประเมิน"
        '
        'cap_Score1TextBox
        '
        Me.cap_Score1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.232R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score1TextBox.Name = "cap_Score1TextBox"
        Me.cap_Score1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score1TextBox.Style.Font.Bold = True
        Me.cap_Score1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score1TextBox.Value = "1"
        '
        'cap_Score2TextBox
        '
        Me.cap_Score2TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score2TextBox.Name = "cap_Score2TextBox"
        Me.cap_Score2TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score2TextBox.Style.Font.Bold = True
        Me.cap_Score2TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score2TextBox.Value = "2"
        '
        'cap_Score3TextBox
        '
        Me.cap_Score3TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score3TextBox.Name = "cap_Score3TextBox"
        Me.cap_Score3TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score3TextBox.Style.Font.Bold = True
        Me.cap_Score3TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score3TextBox.Value = "3"
        '
        'cap_Score4TextBox
        '
        Me.cap_Score4TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score4TextBox.Name = "cap_Score4TextBox"
        Me.cap_Score4TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score4TextBox.Style.Font.Bold = True
        Me.cap_Score4TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score4TextBox.Value = "4"
        '
        'cap_Score5TextBox
        '
        Me.cap_Score5TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.464R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score5TextBox.Name = "cap_Score5TextBox"
        Me.cap_Score5TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score5TextBox.Style.Font.Bold = True
        Me.cap_Score5TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score5TextBox.Value = "5"
        '
        'cap_Total_score_detailTextBox
        '
        Me.cap_Total_score_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Total_score_detailTextBox.Name = "cap_Total_score_detailTextBox"
        Me.cap_Total_score_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_score_detailTextBox.Style.Font.Bold = True
        Me.cap_Total_score_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_score_detailTextBox.Value = "รวม"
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
        'cap_Evaluation_Result_detailTextBox
        '
        Me.cap_Evaluation_Result_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.388R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Evaluation_Result_detailTextBox.Name = "cap_Evaluation_Result_detailTextBox"
        Me.cap_Evaluation_Result_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Evaluation_Result_detailTextBox.Style.Font.Bold = True
        Me.cap_Evaluation_Result_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Evaluation_Result_detailTextBox.Value = "ผลประเมิน"
        '
        'ct_nameDataTextBox
        '
        Me.ct_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_nameDataTextBox.Name = "ct_nameDataTextBox"
        Me.ct_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_nameDataTextBox.Value = "= Fields.ct_name"
        '
        'ct_groupDataTextBox
        '
        Me.ct_groupDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_groupDataTextBox.Name = "ct_groupDataTextBox"
        Me.ct_groupDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_groupDataTextBox.Value = "= Fields.ct_group"
        '
        'ct_conectDataTextBox
        '
        Me.ct_conectDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.616R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_conectDataTextBox.Name = "ct_conectDataTextBox"
        Me.ct_conectDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_conectDataTextBox.Value = "= Fields.ct_conect"
        '
        'SF_DetailDataTextBox
        '
        Me.SF_DetailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SF_DetailDataTextBox.Name = "SF_DetailDataTextBox"
        Me.SF_DetailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SF_DetailDataTextBox.Value = "= Fields.SF_Detail"
        '
        'Score1DataTextBox
        '
        Me.Score1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.232R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score1DataTextBox.Name = "Score1DataTextBox"
        Me.Score1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score1DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score1DataTextBox.Format = "{0:N2}"
        Me.Score1DataTextBox.Value = "= Fields.Score1"
        '
        'Score2DataTextBox
        '
        Me.Score2DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score2DataTextBox.Name = "Score2DataTextBox"
        Me.Score2DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score2DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score2DataTextBox.Format = "{0:N2}"
        Me.Score2DataTextBox.Value = "= Fields.Score2"
        '
        'Score3DataTextBox
        '
        Me.Score3DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score3DataTextBox.Name = "Score3DataTextBox"
        Me.Score3DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score3DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score3DataTextBox.Format = "{0:N2}"
        Me.Score3DataTextBox.Value = "= Fields.Score3"
        '
        'Score4DataTextBox
        '
        Me.Score4DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score4DataTextBox.Name = "Score4DataTextBox"
        Me.Score4DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score4DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score4DataTextBox.Format = "{0:N2}"
        Me.Score4DataTextBox.Value = "= Fields.Score4"
        '
        'Score5DataTextBox
        '
        Me.Score5DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.464R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score5DataTextBox.Name = "Score5DataTextBox"
        Me.Score5DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score5DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score5DataTextBox.Format = "{0:N2}"
        Me.Score5DataTextBox.Value = "= Fields.Score5"
        '
        'Total_score_detailDataTextBox
        '
        Me.Total_score_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_score_detailDataTextBox.Name = "Total_score_detailDataTextBox"
        Me.Total_score_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_score_detailDataTextBox.Value = "= Fields.Total_score_detail"
        '
        'Total_AVG_detailDataTextBox
        '
        Me.Total_AVG_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_AVG_detailDataTextBox.Name = "Total_AVG_detailDataTextBox"
        Me.Total_AVG_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_AVG_detailDataTextBox.Value = "= Fields.Total_AVG_detail"
        '
        'Evaluation_Result_detailDataTextBox
        '
        Me.Evaluation_Result_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.388R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Evaluation_Result_detailDataTextBox.Name = "Evaluation_Result_detailDataTextBox"
        Me.Evaluation_Result_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Evaluation_Result_detailDataTextBox.Value = "= Fields.Evaluation_Result_detail"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_contac_score_detail
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_contac_score_detail"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_groupTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_conectTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SF_DetailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score2TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score3TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score4TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score5TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_score_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_AVG_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Evaluation_Result_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_groupDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_conectDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SF_DetailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score2DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score3DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score4DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score5DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_score_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_AVG_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Evaluation_Result_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
