Partial Class Report_Car_Hist_identify

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_DateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Car_RegNoTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Car_BranTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Car_ModelTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Car_MileTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PK_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_User_Tech1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.SA_DateDataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Car_RegNoDataTextBox = New Telerik.Reporting.TextBox()
        Me.Car_BranDataTextBox = New Telerik.Reporting.TextBox()
        Me.Car_ModelDataTextBox = New Telerik.Reporting.TextBox()
        Me.Car_MileDataTextBox = New Telerik.Reporting.TextBox()
        Me.PK_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.User_Tech1DataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_SA_DateTextBox, Me.cap_SA_IDTextBox, Me.cap_Cus_Name_LastTextBox, Me.cap_Car_RegNoTextBox, Me.cap_Car_BranTextBox, Me.cap_Car_ModelTextBox, Me.cap_Car_MileTextBox, Me.cap_PK_NameTextBox, Me.cap_User_Tech1TextBox, Me.cap_SA_RemarkTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SA_DateDataTextBox, Me.SA_IDDataTextBox, Me.Cus_Name_LastDataTextBox, Me.Car_RegNoDataTextBox, Me.Car_BranDataTextBox, Me.Car_ModelDataTextBox, Me.Car_MileDataTextBox, Me.PK_NameDataTextBox, Me.User_Tech1DataTextBox, Me.SA_RemarkDataTextBox})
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
        Me.titleTextBox.Value = "ประวัติการซ่อมรถ (แยกอาการ)"
        '
        'cap_SA_DateTextBox
        '
        Me.cap_SA_DateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_SA_DateTextBox.Name = "cap_SA_DateTextBox"
        Me.cap_SA_DateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_DateTextBox.Style.Font.Bold = True
        Me.cap_SA_DateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_DateTextBox.Value = "วันที่"
        '
        'cap_SA_IDTextBox
        '
        Me.cap_SA_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_SA_IDTextBox.Name = "cap_SA_IDTextBox"
        Me.cap_SA_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_IDTextBox.Style.Font.Bold = True
        Me.cap_SA_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_IDTextBox.Value = "เลขที่"
        '
        'cap_Cus_Name_LastTextBox
        '
        Me.cap_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Cus_Name_LastTextBox.Name = "cap_Cus_Name_LastTextBox"
        Me.cap_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_Name_LastTextBox.Value = "ลูกค้า"
        '
        'cap_Car_RegNoTextBox
        '
        Me.cap_Car_RegNoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Car_RegNoTextBox.Name = "cap_Car_RegNoTextBox"
        Me.cap_Car_RegNoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Car_RegNoTextBox.Style.Font.Bold = True
        Me.cap_Car_RegNoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Car_RegNoTextBox.Value = "ทะเบียน"
        '
        'cap_Car_BranTextBox
        '
        Me.cap_Car_BranTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Car_BranTextBox.Name = "cap_Car_BranTextBox"
        Me.cap_Car_BranTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Car_BranTextBox.Style.Font.Bold = True
        Me.cap_Car_BranTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Car_BranTextBox.Value = "ยี่ห้อ"
        '
        'cap_Car_ModelTextBox
        '
        Me.cap_Car_ModelTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Car_ModelTextBox.Name = "cap_Car_ModelTextBox"
        Me.cap_Car_ModelTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Car_ModelTextBox.Style.Font.Bold = True
        Me.cap_Car_ModelTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Car_ModelTextBox.Value = "รุ่น"
        '
        'cap_Car_MileTextBox
        '
        Me.cap_Car_MileTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Car_MileTextBox.Name = "cap_Car_MileTextBox"
        Me.cap_Car_MileTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Car_MileTextBox.Style.Font.Bold = True
        Me.cap_Car_MileTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Car_MileTextBox.Value = "เลขไมล์"
        '
        'cap_PK_NameTextBox
        '
        Me.cap_PK_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PK_NameTextBox.Name = "cap_PK_NameTextBox"
        Me.cap_PK_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PK_NameTextBox.Style.Font.Bold = True
        Me.cap_PK_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PK_NameTextBox.Value = "อาการ/งาน"
        '
        'cap_User_Tech1TextBox
        '
        Me.cap_User_Tech1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_User_Tech1TextBox.Name = "cap_User_Tech1TextBox"
        Me.cap_User_Tech1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_User_Tech1TextBox.Style.Font.Bold = True
        Me.cap_User_Tech1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_User_Tech1TextBox.Value = "ช่าง"
        '
        'cap_SA_RemarkTextBox
        '
        Me.cap_SA_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_SA_RemarkTextBox.Name = "cap_SA_RemarkTextBox"
        Me.cap_SA_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_RemarkTextBox.Style.Font.Bold = True
        Me.cap_SA_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_RemarkTextBox.Value = "หมายเหตุ"
        '
        'SA_DateDataTextBox
        '
        Me.SA_DateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_DateDataTextBox.Name = "SA_DateDataTextBox"
        Me.SA_DateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_DateDataTextBox.Value = "= Fields.SA_Date"
        '
        'SA_IDDataTextBox
        '
        Me.SA_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_IDDataTextBox.Name = "SA_IDDataTextBox"
        Me.SA_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_IDDataTextBox.Value = "= Fields.SA_ID"
        '
        'Cus_Name_LastDataTextBox
        '
        Me.Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_Name_LastDataTextBox.Name = "Cus_Name_LastDataTextBox"
        Me.Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_Name_LastDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'Car_RegNoDataTextBox
        '
        Me.Car_RegNoDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Car_RegNoDataTextBox.Name = "Car_RegNoDataTextBox"
        Me.Car_RegNoDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Car_RegNoDataTextBox.Value = "= Fields.Car_RegNo"
        '
        'Car_BranDataTextBox
        '
        Me.Car_BranDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Car_BranDataTextBox.Name = "Car_BranDataTextBox"
        Me.Car_BranDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Car_BranDataTextBox.Value = "= Fields.Car_Bran"
        '
        'Car_ModelDataTextBox
        '
        Me.Car_ModelDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Car_ModelDataTextBox.Name = "Car_ModelDataTextBox"
        Me.Car_ModelDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Car_ModelDataTextBox.Value = "= Fields.Car_Model"
        '
        'Car_MileDataTextBox
        '
        Me.Car_MileDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Car_MileDataTextBox.Name = "Car_MileDataTextBox"
        Me.Car_MileDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Car_MileDataTextBox.Value = "= Fields.Car_Mile"
        '
        'PK_NameDataTextBox
        '
        Me.PK_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PK_NameDataTextBox.Name = "PK_NameDataTextBox"
        Me.PK_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PK_NameDataTextBox.Value = "= Fields.PK_Name"
        '
        'User_Tech1DataTextBox
        '
        Me.User_Tech1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.User_Tech1DataTextBox.Name = "User_Tech1DataTextBox"
        Me.User_Tech1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.User_Tech1DataTextBox.Value = "= Fields.User_Tech1"
        '
        'SA_RemarkDataTextBox
        '
        Me.SA_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_RemarkDataTextBox.Name = "SA_RemarkDataTextBox"
        Me.SA_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_RemarkDataTextBox.Value = "= Fields.SA_Remark"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Car_Hist_identify
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Car_Hist_identify"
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
    Friend WithEvents cap_SA_DateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Car_RegNoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Car_BranTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Car_ModelTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Car_MileTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PK_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_User_Tech1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_DateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Car_RegNoDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Car_BranDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Car_ModelDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Car_MileDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PK_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents User_Tech1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
