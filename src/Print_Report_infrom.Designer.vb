Partial Class Print_Report_infrom

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IF_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IF_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_PhoneTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PJ_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_H_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Repair_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_EM_NameLastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_EM_NameLast_SVTextBox = New Telerik.Reporting.TextBox()
        Me.cap_IF_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.IF_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.IF_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_PhoneDataTextBox = New Telerik.Reporting.TextBox()
        Me.PJ_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.H_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Repair_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.EM_NameLastDataTextBox = New Telerik.Reporting.TextBox()
        Me.EM_NameLast_SVDataTextBox = New Telerik.Reporting.TextBox()
        Me.IF_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_IF_DateTHTextBox, Me.cap_IF_IDTextBox, Me.cap_CS_NameTextBox, Me.cap_CS_PhoneTextBox, Me.cap_PJ_NameTextBox, Me.cap_H_NameTextBox, Me.cap_Repair_DateTHTextBox, Me.cap_EM_NameLastTextBox, Me.cap_EM_NameLast_SVTextBox, Me.cap_IF_RemarkTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.IF_DateTHDataTextBox, Me.IF_IDDataTextBox, Me.CS_NameDataTextBox, Me.CS_PhoneDataTextBox, Me.PJ_NameDataTextBox, Me.H_NameDataTextBox, Me.Repair_DateTHDataTextBox, Me.EM_NameLastDataTextBox, Me.EM_NameLast_SVDataTextBox, Me.IF_RemarkDataTextBox})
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
        Me.titleTextBox.Value = "รายการใบแจ้งซ่อม"
        '
        'cap_IF_DateTHTextBox
        '
        Me.cap_IF_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_IF_DateTHTextBox.Name = "cap_IF_DateTHTextBox"
        Me.cap_IF_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IF_DateTHTextBox.Style.Font.Bold = True
        Me.cap_IF_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IF_DateTHTextBox.Value = "วันที่แจ้ง"
        '
        'cap_IF_IDTextBox
        '
        Me.cap_IF_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_IF_IDTextBox.Name = "cap_IF_IDTextBox"
        Me.cap_IF_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IF_IDTextBox.Style.Font.Bold = True
        Me.cap_IF_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IF_IDTextBox.Value = "เลขที่"
        '
        'cap_CS_NameTextBox
        '
        Me.cap_CS_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CS_NameTextBox.Name = "cap_CS_NameTextBox"
        Me.cap_CS_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_NameTextBox.Style.Font.Bold = True
        Me.cap_CS_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_NameTextBox.Value = "ลูกค้า"
        '
        'cap_CS_PhoneTextBox
        '
        Me.cap_CS_PhoneTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CS_PhoneTextBox.Name = "cap_CS_PhoneTextBox"
        Me.cap_CS_PhoneTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_PhoneTextBox.Style.Font.Bold = True
        Me.cap_CS_PhoneTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_PhoneTextBox.Value = "โทร"
        '
        'cap_PJ_NameTextBox
        '
        Me.cap_PJ_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PJ_NameTextBox.Name = "cap_PJ_NameTextBox"
        Me.cap_PJ_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PJ_NameTextBox.Style.Font.Bold = True
        Me.cap_PJ_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PJ_NameTextBox.Value = "โครงการ"
        '
        'cap_H_NameTextBox
        '
        Me.cap_H_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_H_NameTextBox.Name = "cap_H_NameTextBox"
        Me.cap_H_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_H_NameTextBox.Style.Font.Bold = True
        Me.cap_H_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_H_NameTextBox.Value = "บ้าน"
        '
        'cap_Repair_DateTHTextBox
        '
        Me.cap_Repair_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Repair_DateTHTextBox.Name = "cap_Repair_DateTHTextBox"
        Me.cap_Repair_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Repair_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Repair_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Repair_DateTHTextBox.Value = "วันนัดซ่อม"
        '
        'cap_EM_NameLastTextBox
        '
        Me.cap_EM_NameLastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_EM_NameLastTextBox.Name = "cap_EM_NameLastTextBox"
        Me.cap_EM_NameLastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_EM_NameLastTextBox.Style.Font.Bold = True
        Me.cap_EM_NameLastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_EM_NameLastTextBox.Value = "ผู้รับแจ้ง"
        '
        'cap_EM_NameLast_SVTextBox
        '
        Me.cap_EM_NameLast_SVTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_EM_NameLast_SVTextBox.Name = "cap_EM_NameLast_SVTextBox"
        Me.cap_EM_NameLast_SVTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_EM_NameLast_SVTextBox.Style.Font.Bold = True
        Me.cap_EM_NameLast_SVTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_EM_NameLast_SVTextBox.Value = "ผู้ซ่อม"
        '
        'cap_IF_RemarkTextBox
        '
        Me.cap_IF_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_IF_RemarkTextBox.Name = "cap_IF_RemarkTextBox"
        Me.cap_IF_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_IF_RemarkTextBox.Style.Font.Bold = True
        Me.cap_IF_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_IF_RemarkTextBox.Value = "หมายเหตุ"
        '
        'IF_DateTHDataTextBox
        '
        Me.IF_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IF_DateTHDataTextBox.Name = "IF_DateTHDataTextBox"
        Me.IF_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IF_DateTHDataTextBox.Value = "= Fields.IF_DateTH"
        '
        'IF_IDDataTextBox
        '
        Me.IF_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IF_IDDataTextBox.Name = "IF_IDDataTextBox"
        Me.IF_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IF_IDDataTextBox.Value = "= Fields.IF_ID"
        '
        'CS_NameDataTextBox
        '
        Me.CS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_NameDataTextBox.Name = "CS_NameDataTextBox"
        Me.CS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_NameDataTextBox.Value = "= Fields.CS_Name"
        '
        'CS_PhoneDataTextBox
        '
        Me.CS_PhoneDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_PhoneDataTextBox.Name = "CS_PhoneDataTextBox"
        Me.CS_PhoneDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_PhoneDataTextBox.Value = "= Fields.CS_Phone"
        '
        'PJ_NameDataTextBox
        '
        Me.PJ_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PJ_NameDataTextBox.Name = "PJ_NameDataTextBox"
        Me.PJ_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PJ_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'H_NameDataTextBox
        '
        Me.H_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.H_NameDataTextBox.Name = "H_NameDataTextBox"
        Me.H_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.H_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'Repair_DateTHDataTextBox
        '
        Me.Repair_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Repair_DateTHDataTextBox.Name = "Repair_DateTHDataTextBox"
        Me.Repair_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Repair_DateTHDataTextBox.Value = "= Fields.Repair_DateTH"
        '
        'EM_NameLastDataTextBox
        '
        Me.EM_NameLastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.EM_NameLastDataTextBox.Name = "EM_NameLastDataTextBox"
        Me.EM_NameLastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.EM_NameLastDataTextBox.Value = "= Fields.EM_NameLast"
        '
        'EM_NameLast_SVDataTextBox
        '
        Me.EM_NameLast_SVDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.EM_NameLast_SVDataTextBox.Name = "EM_NameLast_SVDataTextBox"
        Me.EM_NameLast_SVDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.EM_NameLast_SVDataTextBox.Value = "= Fields.EM_NameLast_SV"
        '
        'IF_RemarkDataTextBox
        '
        Me.IF_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.IF_RemarkDataTextBox.Name = "IF_RemarkDataTextBox"
        Me.IF_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.IF_RemarkDataTextBox.Value = "= Fields.IF_Remark"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Report_infrom
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_Report_infrom"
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
    Friend WithEvents cap_IF_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IF_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_PhoneTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PJ_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_H_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Repair_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_EM_NameLastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_EM_NameLast_SVTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_IF_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IF_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IF_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_PhoneDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PJ_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents H_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Repair_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents EM_NameLastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents EM_NameLast_SVDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents IF_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
