Partial Class Print_ReportKpi_Agreement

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
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.cap_Month_YearTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_FullNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Agreement_CountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Pu_H_DepositTextBox = New Telerik.Reporting.TextBox()
        Me.cap_target_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_target_valueTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Percentage_AchievedTextBox = New Telerik.Reporting.TextBox()
        Me.Month_YearTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.FullNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Agreement_CountDataTextBox = New Telerik.Reporting.TextBox()
        Me.Pu_H_DepositDataTextBox = New Telerik.Reporting.TextBox()
        Me.target_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.target_valueDataTextBox = New Telerik.Reporting.TextBox()
        Me.Percentage_AchievedDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_From_Day, Me.cap_Month_YearTHTextBox, Me.cap_FullNameTextBox, Me.cap_Agreement_CountTextBox, Me.cap_Pu_H_DepositTextBox, Me.cap_target_detailTextBox, Me.cap_target_valueTextBox, Me.cap_Percentage_AchievedTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Month_YearTHDataTextBox, Me.FullNameDataTextBox, Me.Agreement_CountDataTextBox, Me.Pu_H_DepositDataTextBox, Me.target_detailDataTextBox, Me.target_valueDataTextBox, Me.Percentage_AchievedDataTextBox})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "KPI ใบสัญญา"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Month_YearTHTextBox
        '
        Me.cap_Month_YearTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Month_YearTHTextBox.Name = "cap_Month_YearTHTextBox"
        Me.cap_Month_YearTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Month_YearTHTextBox.Style.Font.Bold = True
        Me.cap_Month_YearTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Month_YearTHTextBox.Value = "เดือน"
        '
        'cap_FullNameTextBox
        '
        Me.cap_FullNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_FullNameTextBox.Name = "cap_FullNameTextBox"
        Me.cap_FullNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_FullNameTextBox.Style.Font.Bold = True
        Me.cap_FullNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_FullNameTextBox.Value = "พนักงานขาย"
        '
        'cap_Agreement_CountTextBox
        '
        Me.cap_Agreement_CountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Agreement_CountTextBox.Name = "cap_Agreement_CountTextBox"
        Me.cap_Agreement_CountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Agreement_CountTextBox.Style.Font.Bold = True
        Me.cap_Agreement_CountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Agreement_CountTextBox.Value = "จำนวนสัญญา"
        '
        'cap_Pu_H_DepositTextBox
        '
        Me.cap_Pu_H_DepositTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Pu_H_DepositTextBox.Name = "cap_Pu_H_DepositTextBox"
        Me.cap_Pu_H_DepositTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Pu_H_DepositTextBox.Style.Font.Bold = True
        Me.cap_Pu_H_DepositTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Pu_H_DepositTextBox.Value = "เงินมัดจำ"
        '
        'cap_target_detailTextBox
        '
        Me.cap_target_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_target_detailTextBox.Name = "cap_target_detailTextBox"
        Me.cap_target_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_target_detailTextBox.Style.Font.Bold = True
        Me.cap_target_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_target_detailTextBox.Value = "เป้าหมาย"
        '
        'cap_target_valueTextBox
        '
        Me.cap_target_valueTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_target_valueTextBox.Name = "cap_target_valueTextBox"
        Me.cap_target_valueTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_target_valueTextBox.Style.Font.Bold = True
        Me.cap_target_valueTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_target_valueTextBox.Value = "ค่าเป้า"
        '
        'cap_Percentage_AchievedTextBox
        '
        Me.cap_Percentage_AchievedTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Percentage_AchievedTextBox.Name = "cap_Percentage_AchievedTextBox"
        Me.cap_Percentage_AchievedTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Percentage_AchievedTextBox.Style.Font.Bold = True
        Me.cap_Percentage_AchievedTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Percentage_AchievedTextBox.Value = "% ที่ทำได้"
        '
        'Month_YearTHDataTextBox
        '
        Me.Month_YearTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Month_YearTHDataTextBox.Name = "Month_YearTHDataTextBox"
        Me.Month_YearTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Month_YearTHDataTextBox.Value = "= Fields.Month_YearTH"
        '
        'FullNameDataTextBox
        '
        Me.FullNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.FullNameDataTextBox.Name = "FullNameDataTextBox"
        Me.FullNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.FullNameDataTextBox.Value = "= Fields.FullName"
        '
        'Agreement_CountDataTextBox
        '
        Me.Agreement_CountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Agreement_CountDataTextBox.Name = "Agreement_CountDataTextBox"
        Me.Agreement_CountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Agreement_CountDataTextBox.Value = "= Fields.Agreement_Count"
        '
        'Pu_H_DepositDataTextBox
        '
        Me.Pu_H_DepositDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Pu_H_DepositDataTextBox.Name = "Pu_H_DepositDataTextBox"
        Me.Pu_H_DepositDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Pu_H_DepositDataTextBox.Value = "= Fields.Pu_H_Deposit"
        '
        'target_detailDataTextBox
        '
        Me.target_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.target_detailDataTextBox.Name = "target_detailDataTextBox"
        Me.target_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.target_detailDataTextBox.Value = "= Fields.target_detail"
        '
        'target_valueDataTextBox
        '
        Me.target_valueDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.target_valueDataTextBox.Name = "target_valueDataTextBox"
        Me.target_valueDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.target_valueDataTextBox.Value = "= Fields.target_value"
        '
        'Percentage_AchievedDataTextBox
        '
        Me.Percentage_AchievedDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Percentage_AchievedDataTextBox.Name = "Percentage_AchievedDataTextBox"
        Me.Percentage_AchievedDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Percentage_AchievedDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Percentage_AchievedDataTextBox.Format = "{0:N2}"
        Me.Percentage_AchievedDataTextBox.Value = "= Fields.Percentage_Achieved"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_ReportKpi_Agreement
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_ReportKpi_Agreement"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        TextStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase))})
        TextStyle.Style.Font.Name = "Tahoma"
        TextStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {TextStyle})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_Month_YearTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_FullNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Agreement_CountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Pu_H_DepositTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_target_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_target_valueTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Percentage_AchievedTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Month_YearTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents FullNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Agreement_CountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Pu_H_DepositDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents target_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents target_valueDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Percentage_AchievedDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
