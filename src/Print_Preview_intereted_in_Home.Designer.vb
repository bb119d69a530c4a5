Partial Class Print_Preview_intereted_in_Home

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.cap_IR_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IR_Nic_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IR_ContactTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IR_GroupNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IR_Home_TypeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_FirstNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Follo_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Follo_StatusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Follo_DetailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IR_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.IR_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.IR_Nic_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.IR_ContactDataTextBox = New Telerik.Reporting.TextBox()
        Me.IR_GroupNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.IR_Home_TypeDataTextBox = New Telerik.Reporting.TextBox()
        Me.FirstNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Follo_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Follo_StatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.Follo_DetailDataTextBox = New Telerik.Reporting.TextBox()
        Me.IR_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Txt_From_Day, Me.cap_IR_DateTHTextBox, Me.cap_IR_Nic_NameTextBox, Me.cap_IR_ContactTextBox, Me.cap_IR_GroupNameTextBox, Me.cap_IR_Home_TypeTextBox, Me.cap_FirstNameTextBox, Me.cap_Follo_DateTHTextBox, Me.cap_Follo_StatusTextBox, Me.cap_Follo_DetailTextBox, Me.cap_IR_RemarkTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.IR_DateTHDataTextBox, Me.IR_Nic_NameDataTextBox, Me.IR_ContactDataTextBox, Me.IR_GroupNameDataTextBox, Me.IR_Home_TypeDataTextBox, Me.FirstNameDataTextBox, Me.Follo_DateTHDataTextBox, Me.Follo_StatusDataTextBox, Me.Follo_DetailDataTextBox, Me.IR_RemarkDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายชื่อผู้สนใจบ้าน"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_IR_DateTHTextBox
        '
        Me.cap_IR_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_IR_DateTHTextBox.Name = "cap_IR_DateTHTextBox"
        Me.cap_IR_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IR_DateTHTextBox.Style.Font.Bold = True
        Me.cap_IR_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IR_DateTHTextBox.Value = "วันที่"
        '
        'cap_IR_Nic_NameTextBox
        '
        Me.cap_IR_Nic_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_IR_Nic_NameTextBox.Name = "cap_IR_Nic_NameTextBox"
        Me.cap_IR_Nic_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IR_Nic_NameTextBox.Style.Font.Bold = True
        Me.cap_IR_Nic_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IR_Nic_NameTextBox.Value = "ชื่อ"
        '
        'cap_IR_ContactTextBox
        '
        Me.cap_IR_ContactTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_IR_ContactTextBox.Name = "cap_IR_ContactTextBox"
        Me.cap_IR_ContactTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IR_ContactTextBox.Style.Font.Bold = True
        Me.cap_IR_ContactTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IR_ContactTextBox.Value = "ติดต่อ"
        '
        'cap_IR_GroupNameTextBox
        '
        Me.cap_IR_GroupNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_IR_GroupNameTextBox.Name = "cap_IR_GroupNameTextBox"
        Me.cap_IR_GroupNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IR_GroupNameTextBox.Style.Font.Bold = True
        Me.cap_IR_GroupNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IR_GroupNameTextBox.Value = "กลุ่ม"
        '
        'cap_IR_Home_TypeTextBox
        '
        Me.cap_IR_Home_TypeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_IR_Home_TypeTextBox.Name = "cap_IR_Home_TypeTextBox"
        Me.cap_IR_Home_TypeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IR_Home_TypeTextBox.Style.Font.Bold = True
        Me.cap_IR_Home_TypeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IR_Home_TypeTextBox.Value = "แบบบ้าน"
        '
        'cap_FirstNameTextBox
        '
        Me.cap_FirstNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_FirstNameTextBox.Name = "cap_FirstNameTextBox"
        Me.cap_FirstNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_FirstNameTextBox.Style.Font.Bold = True
        Me.cap_FirstNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_FirstNameTextBox.Value = "พนักงานขาย"
        '
        'cap_Follo_DateTHTextBox
        '
        Me.cap_Follo_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Follo_DateTHTextBox.Name = "cap_Follo_DateTHTextBox"
        Me.cap_Follo_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Follo_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Follo_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Follo_DateTHTextBox.Value = "วันติดตาม"
        '
        'cap_Follo_StatusTextBox
        '
        Me.cap_Follo_StatusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Follo_StatusTextBox.Name = "cap_Follo_StatusTextBox"
        Me.cap_Follo_StatusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Follo_StatusTextBox.Style.Font.Bold = True
        Me.cap_Follo_StatusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Follo_StatusTextBox.Value = "สถานะ"
        '
        'cap_Follo_DetailTextBox
        '
        Me.cap_Follo_DetailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Follo_DetailTextBox.Name = "cap_Follo_DetailTextBox"
        Me.cap_Follo_DetailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Follo_DetailTextBox.Style.Font.Bold = True
        Me.cap_Follo_DetailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Follo_DetailTextBox.Value = "รายละเอียด"
        '
        'cap_IR_RemarkTextBox
        '
        Me.cap_IR_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_IR_RemarkTextBox.Name = "cap_IR_RemarkTextBox"
        Me.cap_IR_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IR_RemarkTextBox.Style.Font.Bold = True
        Me.cap_IR_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IR_RemarkTextBox.Value = "หมายเหตุ"
        '
        'IR_DateTHDataTextBox
        '
        Me.IR_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IR_DateTHDataTextBox.Name = "IR_DateTHDataTextBox"
        Me.IR_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IR_DateTHDataTextBox.Value = "= Fields.IR_DateTH"
        '
        'IR_Nic_NameDataTextBox
        '
        Me.IR_Nic_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IR_Nic_NameDataTextBox.Name = "IR_Nic_NameDataTextBox"
        Me.IR_Nic_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IR_Nic_NameDataTextBox.Value = "= Fields.IR_Nic_Name"
        '
        'IR_ContactDataTextBox
        '
        Me.IR_ContactDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IR_ContactDataTextBox.Name = "IR_ContactDataTextBox"
        Me.IR_ContactDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IR_ContactDataTextBox.Value = "= Fields.IR_Contact"
        '
        'IR_GroupNameDataTextBox
        '
        Me.IR_GroupNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IR_GroupNameDataTextBox.Name = "IR_GroupNameDataTextBox"
        Me.IR_GroupNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IR_GroupNameDataTextBox.Value = "= Fields.IR_GroupName"
        '
        'IR_Home_TypeDataTextBox
        '
        Me.IR_Home_TypeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IR_Home_TypeDataTextBox.Name = "IR_Home_TypeDataTextBox"
        Me.IR_Home_TypeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IR_Home_TypeDataTextBox.Value = "= Fields.IR_Home_Type"
        '
        'FirstNameDataTextBox
        '
        Me.FirstNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.FirstNameDataTextBox.Name = "FirstNameDataTextBox"
        Me.FirstNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.FirstNameDataTextBox.Value = "= Fields.FirstName"
        '
        'Follo_DateTHDataTextBox
        '
        Me.Follo_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Follo_DateTHDataTextBox.Name = "Follo_DateTHDataTextBox"
        Me.Follo_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Follo_DateTHDataTextBox.Value = "= Fields.Follo_DateTH"
        '
        'Follo_StatusDataTextBox
        '
        Me.Follo_StatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Follo_StatusDataTextBox.Name = "Follo_StatusDataTextBox"
        Me.Follo_StatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Follo_StatusDataTextBox.Value = "= Fields.Follo_Status"
        '
        'Follo_DetailDataTextBox
        '
        Me.Follo_DetailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Follo_DetailDataTextBox.Name = "Follo_DetailDataTextBox"
        Me.Follo_DetailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Follo_DetailDataTextBox.Value = "= Fields.Follo_Detail"
        '
        'IR_RemarkDataTextBox
        '
        Me.IR_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IR_RemarkDataTextBox.Name = "IR_RemarkDataTextBox"
        Me.IR_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IR_RemarkDataTextBox.Value = "= Fields.IR_Remark"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_intereted_in_Home
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_Preview_intereted_in_Home"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_IR_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IR_Nic_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IR_ContactTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IR_GroupNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IR_Home_TypeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_FirstNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Follo_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Follo_StatusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Follo_DetailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IR_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IR_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IR_Nic_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IR_ContactDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IR_GroupNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IR_Home_TypeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents FirstNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Follo_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Follo_StatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Follo_DetailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IR_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
