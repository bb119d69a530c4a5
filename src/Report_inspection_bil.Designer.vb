Partial Class Report_inspection_bil

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_inspection_idTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PJ_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_H_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_owner_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_inspector_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_inspection_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_checklist_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_checklist_statusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_remarksTextBox = New Telerik.Reporting.TextBox()
        Me.inspection_idDataTextBox = New Telerik.Reporting.TextBox()
        Me.PJ_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.H_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.owner_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.inspector_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.inspection_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.checklist_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.checklist_statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.remarksDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_inspection_idTextBox, Me.cap_PJ_NameTextBox, Me.cap_H_NameTextBox, Me.cap_owner_nameTextBox, Me.cap_inspector_nameTextBox, Me.cap_inspection_dateTHTextBox, Me.cap_checklist_nameTextBox, Me.cap_checklist_statusTextBox, Me.cap_remarksTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.inspection_idDataTextBox, Me.PJ_NameDataTextBox, Me.H_NameDataTextBox, Me.owner_nameDataTextBox, Me.inspector_nameDataTextBox, Me.inspection_dateTHDataTextBox, Me.checklist_nameDataTextBox, Me.checklist_statusDataTextBox, Me.remarksDataTextBox})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "ใบตรวจสอบบ้านก่อนส่งมอบ"
        '
        'cap_inspection_idTextBox
        '
        Me.cap_inspection_idTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_inspection_idTextBox.Name = "cap_inspection_idTextBox"
        Me.cap_inspection_idTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_inspection_idTextBox.Style.Font.Bold = True
        Me.cap_inspection_idTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_inspection_idTextBox.Value = "เลขที่"
        '
        'cap_PJ_NameTextBox
        '
        Me.cap_PJ_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PJ_NameTextBox.Name = "cap_PJ_NameTextBox"
        Me.cap_PJ_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PJ_NameTextBox.Style.Font.Bold = True
        Me.cap_PJ_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PJ_NameTextBox.Value = "โครงการ"
        '
        'cap_H_NameTextBox
        '
        Me.cap_H_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_H_NameTextBox.Name = "cap_H_NameTextBox"
        Me.cap_H_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_H_NameTextBox.Style.Font.Bold = True
        Me.cap_H_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_H_NameTextBox.Value = "บ้าน"
        '
        'cap_owner_nameTextBox
        '
        Me.cap_owner_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_owner_nameTextBox.Name = "cap_owner_nameTextBox"
        Me.cap_owner_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_owner_nameTextBox.Style.Font.Bold = True
        Me.cap_owner_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_owner_nameTextBox.Value = "เจ้าของ"
        '
        'cap_inspector_nameTextBox
        '
        Me.cap_inspector_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_inspector_nameTextBox.Name = "cap_inspector_nameTextBox"
        Me.cap_inspector_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_inspector_nameTextBox.Style.Font.Bold = True
        Me.cap_inspector_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_inspector_nameTextBox.Value = "ผู้ตรวจ"
        '
        'cap_inspection_dateTHTextBox
        '
        Me.cap_inspection_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_inspection_dateTHTextBox.Name = "cap_inspection_dateTHTextBox"
        Me.cap_inspection_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_inspection_dateTHTextBox.Style.Font.Bold = True
        Me.cap_inspection_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_inspection_dateTHTextBox.Value = "วันที่ตรวจ"
        '
        'cap_checklist_nameTextBox
        '
        Me.cap_checklist_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_checklist_nameTextBox.Name = "cap_checklist_nameTextBox"
        Me.cap_checklist_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_checklist_nameTextBox.Style.Font.Bold = True
        Me.cap_checklist_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_checklist_nameTextBox.Value = "รายการตรวจ"
        '
        'cap_checklist_statusTextBox
        '
        Me.cap_checklist_statusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_checklist_statusTextBox.Name = "cap_checklist_statusTextBox"
        Me.cap_checklist_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_checklist_statusTextBox.Style.Font.Bold = True
        Me.cap_checklist_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_checklist_statusTextBox.Value = "ผลตรวจ"
        '
        'cap_remarksTextBox
        '
        Me.cap_remarksTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_remarksTextBox.Name = "cap_remarksTextBox"
        Me.cap_remarksTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_remarksTextBox.Style.Font.Bold = True
        Me.cap_remarksTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_remarksTextBox.Value = "หมายเหตุ"
        '
        'inspection_idDataTextBox
        '
        Me.inspection_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.inspection_idDataTextBox.Name = "inspection_idDataTextBox"
        Me.inspection_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.inspection_idDataTextBox.Value = "= Fields.inspection_id"
        '
        'PJ_NameDataTextBox
        '
        Me.PJ_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PJ_NameDataTextBox.Name = "PJ_NameDataTextBox"
        Me.PJ_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PJ_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'H_NameDataTextBox
        '
        Me.H_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.H_NameDataTextBox.Name = "H_NameDataTextBox"
        Me.H_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.H_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'owner_nameDataTextBox
        '
        Me.owner_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.owner_nameDataTextBox.Name = "owner_nameDataTextBox"
        Me.owner_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.owner_nameDataTextBox.Value = "= Fields.owner_name"
        '
        'inspector_nameDataTextBox
        '
        Me.inspector_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.inspector_nameDataTextBox.Name = "inspector_nameDataTextBox"
        Me.inspector_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.inspector_nameDataTextBox.Value = "= Fields.inspector_name"
        '
        'inspection_dateTHDataTextBox
        '
        Me.inspection_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.inspection_dateTHDataTextBox.Name = "inspection_dateTHDataTextBox"
        Me.inspection_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.inspection_dateTHDataTextBox.Value = "= Fields.inspection_dateTH"
        '
        'checklist_nameDataTextBox
        '
        Me.checklist_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.checklist_nameDataTextBox.Name = "checklist_nameDataTextBox"
        Me.checklist_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.checklist_nameDataTextBox.Value = "= Fields.checklist_name"
        '
        'checklist_statusDataTextBox
        '
        Me.checklist_statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.checklist_statusDataTextBox.Name = "checklist_statusDataTextBox"
        Me.checklist_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.checklist_statusDataTextBox.Value = "= Fields.checklist_status"
        '
        'remarksDataTextBox
        '
        Me.remarksDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.remarksDataTextBox.Name = "remarksDataTextBox"
        Me.remarksDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.remarksDataTextBox.Value = "= Fields.remarks"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_inspection_bil
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_inspection_bil"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_inspection_idTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PJ_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_H_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_owner_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_inspector_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_inspection_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_checklist_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_checklist_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_remarksTextBox As Telerik.Reporting.TextBox
    Friend WithEvents inspection_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PJ_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents H_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents owner_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents inspector_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents inspection_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents checklist_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents checklist_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents remarksDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
