Partial Class Report_Emproyee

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
        Me.cap_Em_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_category_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_PhoneTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_EmailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_date_adTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_statusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_AVGTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Evaluation_ResultTextBox = New Telerik.Reporting.TextBox()
        Me.Em_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.category_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_PhoneDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_EmailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_date_adTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_AVGDataTextBox = New Telerik.Reporting.TextBox()
        Me.Evaluation_ResultDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_Em_IDTextBox, Me.cap_Em_NameTextBox, Me.cap_category_nameTextBox, Me.cap_Em_PhoneTextBox, Me.cap_Em_EmailTextBox, Me.cap_Em_date_adTHTextBox, Me.cap_Em_statusTextBox, Me.cap_Total_AVGTextBox, Me.cap_Evaluation_ResultTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Em_IDDataTextBox, Me.Em_NameDataTextBox, Me.category_nameDataTextBox, Me.Em_PhoneDataTextBox, Me.Em_EmailDataTextBox, Me.Em_date_adTHDataTextBox, Me.Em_statusDataTextBox, Me.Total_AVGDataTextBox, Me.Evaluation_ResultDataTextBox})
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
        Me.titleTextBox.Value = "รายชื่อพนักงาน"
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
        'cap_Em_IDTextBox
        '
        Me.cap_Em_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_IDTextBox.Name = "cap_Em_IDTextBox"
        Me.cap_Em_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_IDTextBox.Style.Font.Bold = True
        Me.cap_Em_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_IDTextBox.Value = "รหัส"
        '
        'cap_Em_NameTextBox
        '
        Me.cap_Em_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_NameTextBox.Name = "cap_Em_NameTextBox"
        Me.cap_Em_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_NameTextBox.Style.Font.Bold = True
        Me.cap_Em_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_NameTextBox.Value = "ชื่อ-สกุล"
        '
        'cap_category_nameTextBox
        '
        Me.cap_category_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_category_nameTextBox.Name = "cap_category_nameTextBox"
        Me.cap_category_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_category_nameTextBox.Style.Font.Bold = True
        Me.cap_category_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_category_nameTextBox.Value = "แผนก"
        '
        'cap_Em_PhoneTextBox
        '
        Me.cap_Em_PhoneTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_PhoneTextBox.Name = "cap_Em_PhoneTextBox"
        Me.cap_Em_PhoneTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_PhoneTextBox.Style.Font.Bold = True
        Me.cap_Em_PhoneTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_PhoneTextBox.Value = "โทร"
        '
        'cap_Em_EmailTextBox
        '
        Me.cap_Em_EmailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_EmailTextBox.Name = "cap_Em_EmailTextBox"
        Me.cap_Em_EmailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_EmailTextBox.Style.Font.Bold = True
        Me.cap_Em_EmailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_EmailTextBox.Value = "อีเมล"
        '
        'cap_Em_date_adTHTextBox
        '
        Me.cap_Em_date_adTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_date_adTHTextBox.Name = "cap_Em_date_adTHTextBox"
        Me.cap_Em_date_adTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_date_adTHTextBox.Style.Font.Bold = True
        Me.cap_Em_date_adTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_date_adTHTextBox.Value = "วันเริ่มงาน"
        '
        'cap_Em_statusTextBox
        '
        Me.cap_Em_statusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_statusTextBox.Name = "cap_Em_statusTextBox"
        Me.cap_Em_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_statusTextBox.Style.Font.Bold = True
        Me.cap_Em_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_statusTextBox.Value = "สถานะ"
        '
        'cap_Total_AVGTextBox
        '
        Me.cap_Total_AVGTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Total_AVGTextBox.Name = "cap_Total_AVGTextBox"
        Me.cap_Total_AVGTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_AVGTextBox.Style.Font.Bold = True
        Me.cap_Total_AVGTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_AVGTextBox.Value = "คะแนนเฉลี่ย"
        '
        'cap_Evaluation_ResultTextBox
        '
        Me.cap_Evaluation_ResultTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Evaluation_ResultTextBox.Name = "cap_Evaluation_ResultTextBox"
        Me.cap_Evaluation_ResultTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Evaluation_ResultTextBox.Style.Font.Bold = True
        Me.cap_Evaluation_ResultTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Evaluation_ResultTextBox.Value = "ผลประเมิน"
        '
        'Em_IDDataTextBox
        '
        Me.Em_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_IDDataTextBox.Name = "Em_IDDataTextBox"
        Me.Em_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_IDDataTextBox.Value = "= Fields.Em_ID"
        '
        'Em_NameDataTextBox
        '
        Me.Em_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_NameDataTextBox.Name = "Em_NameDataTextBox"
        Me.Em_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_NameDataTextBox.Value = "= Fields.Em_Name"
        '
        'category_nameDataTextBox
        '
        Me.category_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.category_nameDataTextBox.Name = "category_nameDataTextBox"
        Me.category_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.category_nameDataTextBox.Value = "= Fields.category_name"
        '
        'Em_PhoneDataTextBox
        '
        Me.Em_PhoneDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_PhoneDataTextBox.Name = "Em_PhoneDataTextBox"
        Me.Em_PhoneDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_PhoneDataTextBox.Value = "= Fields.Em_Phone"
        '
        'Em_EmailDataTextBox
        '
        Me.Em_EmailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_EmailDataTextBox.Name = "Em_EmailDataTextBox"
        Me.Em_EmailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_EmailDataTextBox.Value = "= Fields.Em_Email"
        '
        'Em_date_adTHDataTextBox
        '
        Me.Em_date_adTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_date_adTHDataTextBox.Name = "Em_date_adTHDataTextBox"
        Me.Em_date_adTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_date_adTHDataTextBox.Value = "= Fields.Em_date_adTH"
        '
        'Em_statusDataTextBox
        '
        Me.Em_statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_statusDataTextBox.Name = "Em_statusDataTextBox"
        Me.Em_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_statusDataTextBox.Value = "= Fields.Em_status"
        '
        'Total_AVGDataTextBox
        '
        Me.Total_AVGDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_AVGDataTextBox.Name = "Total_AVGDataTextBox"
        Me.Total_AVGDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_AVGDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_AVGDataTextBox.Format = "{0:N2}"
        Me.Total_AVGDataTextBox.Value = "= Fields.Total_AVG"
        '
        'Evaluation_ResultDataTextBox
        '
        Me.Evaluation_ResultDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Evaluation_ResultDataTextBox.Name = "Evaluation_ResultDataTextBox"
        Me.Evaluation_ResultDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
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
        'Report_Emproyee
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Emproyee"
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
    Friend WithEvents cap_Em_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_category_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_PhoneTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_EmailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_date_adTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_AVGTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Evaluation_ResultTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents category_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_PhoneDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_EmailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_date_adTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_AVGDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Evaluation_ResultDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
