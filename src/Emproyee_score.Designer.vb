Partial Class Emproyee_score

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
        Me.cap_Em_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_PhoneTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SF_DetailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score2TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score3TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score4TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Score5TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_scoreTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_AVGTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Evaluation_ResultTextBox = New Telerik.Reporting.TextBox()
        Me.Em_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_PhoneDataTextBox = New Telerik.Reporting.TextBox()
        Me.SF_DetailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Score1DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score2DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score3DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score4DataTextBox = New Telerik.Reporting.TextBox()
        Me.Score5DataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_scoreDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_AVGDataTextBox = New Telerik.Reporting.TextBox()
        Me.Evaluation_ResultDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_Em_NameTextBox, Me.cap_Em_PhoneTextBox, Me.cap_SF_DetailTextBox, Me.cap_Score1TextBox, Me.cap_Score2TextBox, Me.cap_Score3TextBox, Me.cap_Score4TextBox, Me.cap_Score5TextBox, Me.cap_Total_scoreTextBox, Me.cap_Total_AVGTextBox, Me.cap_Evaluation_ResultTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Em_NameDataTextBox, Me.Em_PhoneDataTextBox, Me.SF_DetailDataTextBox, Me.Score1DataTextBox, Me.Score2DataTextBox, Me.Score3DataTextBox, Me.Score4DataTextBox, Me.Score5DataTextBox, Me.Total_scoreDataTextBox, Me.Total_AVGDataTextBox, Me.Evaluation_ResultDataTextBox})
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
        Me.titleTextBox.Value = "ใบผลการประเมินพนักงาน"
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
        'cap_Em_NameTextBox
        '
        Me.cap_Em_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_NameTextBox.Name = "cap_Em_NameTextBox"
        Me.cap_Em_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_NameTextBox.Style.Font.Bold = True
        Me.cap_Em_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_NameTextBox.Value = "พนักงาน"
        '
        'cap_Em_PhoneTextBox
        '
        Me.cap_Em_PhoneTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_PhoneTextBox.Name = "cap_Em_PhoneTextBox"
        Me.cap_Em_PhoneTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_PhoneTextBox.Style.Font.Bold = True
        Me.cap_Em_PhoneTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_PhoneTextBox.Value = "โทร"
        '
        'cap_SF_DetailTextBox
        '
        Me.cap_SF_DetailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_SF_DetailTextBox.Name = "cap_SF_DetailTextBox"
        Me.cap_SF_DetailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SF_DetailTextBox.Style.Font.Bold = True
        Me.cap_SF_DetailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SF_DetailTextBox.Value = "หัวข้อประเมิน"
        '
        'cap_Score1TextBox
        '
        Me.cap_Score1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score1TextBox.Name = "cap_Score1TextBox"
        Me.cap_Score1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score1TextBox.Style.Font.Bold = True
        Me.cap_Score1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score1TextBox.Value = "1"
        '
        'cap_Score2TextBox
        '
        Me.cap_Score2TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score2TextBox.Name = "cap_Score2TextBox"
        Me.cap_Score2TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score2TextBox.Style.Font.Bold = True
        Me.cap_Score2TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score2TextBox.Value = "2"
        '
        'cap_Score3TextBox
        '
        Me.cap_Score3TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score3TextBox.Name = "cap_Score3TextBox"
        Me.cap_Score3TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score3TextBox.Style.Font.Bold = True
        Me.cap_Score3TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score3TextBox.Value = "3"
        '
        'cap_Score4TextBox
        '
        Me.cap_Score4TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score4TextBox.Name = "cap_Score4TextBox"
        Me.cap_Score4TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score4TextBox.Style.Font.Bold = True
        Me.cap_Score4TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score4TextBox.Value = "4"
        '
        'cap_Score5TextBox
        '
        Me.cap_Score5TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Score5TextBox.Name = "cap_Score5TextBox"
        Me.cap_Score5TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Score5TextBox.Style.Font.Bold = True
        Me.cap_Score5TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Score5TextBox.Value = "5"
        '
        'cap_Total_scoreTextBox
        '
        Me.cap_Total_scoreTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Total_scoreTextBox.Name = "cap_Total_scoreTextBox"
        Me.cap_Total_scoreTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_scoreTextBox.Style.Font.Bold = True
        Me.cap_Total_scoreTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_scoreTextBox.Value = "รวม"
        '
        'cap_Total_AVGTextBox
        '
        Me.cap_Total_AVGTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Total_AVGTextBox.Name = "cap_Total_AVGTextBox"
        Me.cap_Total_AVGTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_AVGTextBox.Style.Font.Bold = True
        Me.cap_Total_AVGTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_AVGTextBox.Value = "เฉลี่ย"
        '
        'cap_Evaluation_ResultTextBox
        '
        Me.cap_Evaluation_ResultTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Evaluation_ResultTextBox.Name = "cap_Evaluation_ResultTextBox"
        Me.cap_Evaluation_ResultTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Evaluation_ResultTextBox.Style.Font.Bold = True
        Me.cap_Evaluation_ResultTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Evaluation_ResultTextBox.Value = "ผลประเมิน"
        '
        'Em_NameDataTextBox
        '
        Me.Em_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_NameDataTextBox.Name = "Em_NameDataTextBox"
        Me.Em_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_NameDataTextBox.Value = "= Fields.Em_Name"
        '
        'Em_PhoneDataTextBox
        '
        Me.Em_PhoneDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_PhoneDataTextBox.Name = "Em_PhoneDataTextBox"
        Me.Em_PhoneDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_PhoneDataTextBox.Value = "= Fields.Em_Phone"
        '
        'SF_DetailDataTextBox
        '
        Me.SF_DetailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SF_DetailDataTextBox.Name = "SF_DetailDataTextBox"
        Me.SF_DetailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SF_DetailDataTextBox.Value = "= Fields.SF_Detail"
        '
        'Score1DataTextBox
        '
        Me.Score1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score1DataTextBox.Name = "Score1DataTextBox"
        Me.Score1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score1DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score1DataTextBox.Format = "{0:N2}"
        Me.Score1DataTextBox.Value = "= Fields.Score1"
        '
        'Score2DataTextBox
        '
        Me.Score2DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score2DataTextBox.Name = "Score2DataTextBox"
        Me.Score2DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score2DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score2DataTextBox.Format = "{0:N2}"
        Me.Score2DataTextBox.Value = "= Fields.Score2"
        '
        'Score3DataTextBox
        '
        Me.Score3DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score3DataTextBox.Name = "Score3DataTextBox"
        Me.Score3DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score3DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score3DataTextBox.Format = "{0:N2}"
        Me.Score3DataTextBox.Value = "= Fields.Score3"
        '
        'Score4DataTextBox
        '
        Me.Score4DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score4DataTextBox.Name = "Score4DataTextBox"
        Me.Score4DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score4DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score4DataTextBox.Format = "{0:N2}"
        Me.Score4DataTextBox.Value = "= Fields.Score4"
        '
        'Score5DataTextBox
        '
        Me.Score5DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Score5DataTextBox.Name = "Score5DataTextBox"
        Me.Score5DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Score5DataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Score5DataTextBox.Format = "{0:N2}"
        Me.Score5DataTextBox.Value = "= Fields.Score5"
        '
        'Total_scoreDataTextBox
        '
        Me.Total_scoreDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_scoreDataTextBox.Name = "Total_scoreDataTextBox"
        Me.Total_scoreDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_scoreDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_scoreDataTextBox.Format = "{0:N2}"
        Me.Total_scoreDataTextBox.Value = "= Fields.Total_score"
        '
        'Total_AVGDataTextBox
        '
        Me.Total_AVGDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_AVGDataTextBox.Name = "Total_AVGDataTextBox"
        Me.Total_AVGDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_AVGDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_AVGDataTextBox.Format = "{0:N2}"
        Me.Total_AVGDataTextBox.Value = "= Fields.Total_AVG"
        '
        'Evaluation_ResultDataTextBox
        '
        Me.Evaluation_ResultDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Evaluation_ResultDataTextBox.Name = "Evaluation_ResultDataTextBox"
        Me.Evaluation_ResultDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Evaluation_ResultDataTextBox.Value = "= Fields.Evaluation_Result"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Emproyee_score
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Emproyee_score"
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
    Friend WithEvents cap_Em_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_PhoneTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SF_DetailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score2TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score3TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score4TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Score5TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_scoreTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_AVGTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Evaluation_ResultTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_PhoneDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SF_DetailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score2DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score3DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score4DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Score5DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_scoreDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_AVGDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Evaluation_ResultDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
