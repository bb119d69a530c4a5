Partial Class Report_BilLing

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
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_FT_DateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_Cus_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_StatusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_Total_MonneyTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_FT_DateDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_Cus_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_StatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_Total_MonneyDataTextBox = New Telerik.Reporting.TextBox()
        Me.txt_Total_Price_Billing = New Telerik.Reporting.TextBox()
        Me.lbl_txt_Total_Price_Billing = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.txt_Date1, Me.txt_Date2, Me.cap_Bil_IDTextBox, Me.cap_Bil_FT_DateTextBox, Me.cap_Bil_Cus_IDTextBox, Me.cap_Cus_Name_LastTextBox, Me.cap_Bil_StatusTextBox, Me.cap_Bil_Total_MonneyTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_IDDataTextBox, Me.Bil_FT_DateDataTextBox, Me.Bil_Cus_IDDataTextBox, Me.Cus_Name_LastDataTextBox, Me.Bil_StatusDataTextBox, Me.Bil_Total_MonneyDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Total_Price_Billing, Me.lbl_txt_Total_Price_Billing})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานใบวางบิล"
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Bil_FT_DateTextBox
        '
        Me.cap_Bil_FT_DateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_FT_DateTextBox.Name = "cap_Bil_FT_DateTextBox"
        Me.cap_Bil_FT_DateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_FT_DateTextBox.Style.Font.Bold = True
        Me.cap_Bil_FT_DateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_FT_DateTextBox.Value = "วันที่"
        '
        'cap_Bil_Cus_IDTextBox
        '
        Me.cap_Bil_Cus_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_Cus_IDTextBox.Name = "cap_Bil_Cus_IDTextBox"
        Me.cap_Bil_Cus_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_Cus_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_Cus_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_Cus_IDTextBox.Value = "รหัสลูกค้า"
        '
        'cap_Cus_Name_LastTextBox
        '
        Me.cap_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Cus_Name_LastTextBox.Name = "cap_Cus_Name_LastTextBox"
        Me.cap_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_Name_LastTextBox.Value = "ลูกค้า"
        '
        'cap_Bil_StatusTextBox
        '
        Me.cap_Bil_StatusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_StatusTextBox.Name = "cap_Bil_StatusTextBox"
        Me.cap_Bil_StatusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_StatusTextBox.Style.Font.Bold = True
        Me.cap_Bil_StatusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_StatusTextBox.Value = "สถานะ"
        '
        'cap_Bil_Total_MonneyTextBox
        '
        Me.cap_Bil_Total_MonneyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_Total_MonneyTextBox.Name = "cap_Bil_Total_MonneyTextBox"
        Me.cap_Bil_Total_MonneyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_Total_MonneyTextBox.Style.Font.Bold = True
        Me.cap_Bil_Total_MonneyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_Total_MonneyTextBox.Value = "ยอดเงิน"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Bil_FT_DateDataTextBox
        '
        Me.Bil_FT_DateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_FT_DateDataTextBox.Name = "Bil_FT_DateDataTextBox"
        Me.Bil_FT_DateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_FT_DateDataTextBox.Value = "= Fields.Bil_FT_Date"
        '
        'Bil_Cus_IDDataTextBox
        '
        Me.Bil_Cus_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_Cus_IDDataTextBox.Name = "Bil_Cus_IDDataTextBox"
        Me.Bil_Cus_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_Cus_IDDataTextBox.Value = "= Fields.Bil_Cus_ID"
        '
        'Cus_Name_LastDataTextBox
        '
        Me.Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_Name_LastDataTextBox.Name = "Cus_Name_LastDataTextBox"
        Me.Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_Name_LastDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'Bil_StatusDataTextBox
        '
        Me.Bil_StatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_StatusDataTextBox.Name = "Bil_StatusDataTextBox"
        Me.Bil_StatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_StatusDataTextBox.Value = "= Fields.Bil_Status"
        '
        'Bil_Total_MonneyDataTextBox
        '
        Me.Bil_Total_MonneyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_Total_MonneyDataTextBox.Name = "Bil_Total_MonneyDataTextBox"
        Me.Bil_Total_MonneyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_Total_MonneyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Bil_Total_MonneyDataTextBox.Format = "{0:N2}"
        Me.Bil_Total_MonneyDataTextBox.Value = "= Fields.Bil_Total_Monney"
        '
        'txt_Total_Price_Billing
        '
        Me.txt_Total_Price_Billing.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_Total_Price_Billing.Name = "txt_Total_Price_Billing"
        Me.txt_Total_Price_Billing.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txt_Total_Price_Billing.Style.Font.Bold = True
        Me.txt_Total_Price_Billing.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_txt_Total_Price_Billing
        '
        Me.lbl_txt_Total_Price_Billing.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_txt_Total_Price_Billing.Name = "lbl_txt_Total_Price_Billing"
        Me.lbl_txt_Total_Price_Billing.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_txt_Total_Price_Billing.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_txt_Total_Price_Billing.Value = "รวมยอดวางบิล"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_BilLing
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_BilLing"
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
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_FT_DateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_Cus_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_StatusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_Total_MonneyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_FT_DateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_Cus_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_StatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_Total_MonneyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_Total_Price_Billing As Telerik.Reporting.TextBox
    Friend WithEvents lbl_txt_Total_Price_Billing As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
