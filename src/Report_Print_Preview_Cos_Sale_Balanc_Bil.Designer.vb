Partial Class Report_Print_Preview_Cos_Sale_Balanc_Bil

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Title = New Telerik.Reporting.TextBox()
        Me.Lbl_Group_Name = New Telerik.Reporting.TextBox()
        Me.Lbl_Heat_Bil_ID = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.cap_Bil_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyoutTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_T_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_T_PriceSTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Price_BalancTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyoutDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_T_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_T_PriceSDataTextBox = New Telerik.Reporting.TextBox()
        Me.Price_BalancDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_Price_BalancFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_Price_BalancFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Txt_Title, Me.Lbl_Group_Name, Me.Lbl_Heat_Bil_ID, Me.Txt_From_Day, Me.Txt_To_Day, Me.cap_Bil_DateTHTextBox, Me.cap_Bil_IDTextBox, Me.cap_DL_NameTextBox, Me.cap_P_QtyoutTextBox, Me.cap_P_T_PriceTextBox, Me.cap_P_T_PriceSTextBox, Me.cap_Price_BalancTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_DateTHDataTextBox, Me.Bil_IDDataTextBox, Me.DL_NameDataTextBox, Me.P_QtyoutDataTextBox, Me.P_T_PriceDataTextBox, Me.P_T_PriceSDataTextBox, Me.Price_BalancDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_Price_BalancFooterTextBox, Me.lbl_SUM_Price_BalancFooterTextBox})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานต้นทุน-ขาย-กำไร (แยกบิล)"
        '
        'Txt_Title
        '
        Me.Txt_Title.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Lbl_Group_Name
        '
        Me.Lbl_Group_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Lbl_Group_Name.Name = "Lbl_Group_Name"
        Me.Lbl_Group_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Lbl_Heat_Bil_ID
        '
        Me.Lbl_Heat_Bil_ID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Lbl_Heat_Bil_ID.Name = "Lbl_Heat_Bil_ID"
        Me.Lbl_Heat_Bil_ID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Bil_DateTHTextBox
        '
        Me.cap_Bil_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Bil_DateTHTextBox.Name = "cap_Bil_DateTHTextBox"
        Me.cap_Bil_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Bil_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_DateTHTextBox.Value = "วันที่"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.914R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ลูกค้า"
        '
        'cap_P_QtyoutTextBox
        '
        Me.cap_P_QtyoutTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_P_QtyoutTextBox.Name = "cap_P_QtyoutTextBox"
        Me.cap_P_QtyoutTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyoutTextBox.Style.Font.Bold = True
        Me.cap_P_QtyoutTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyoutTextBox.Value = "จำนวน"
        '
        'cap_P_T_PriceTextBox
        '
        Me.cap_P_T_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.828R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_P_T_PriceTextBox.Name = "cap_P_T_PriceTextBox"
        Me.cap_P_T_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_T_PriceTextBox.Style.Font.Bold = True
        Me.cap_P_T_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_T_PriceTextBox.Value = "ทุน"
        '
        'cap_P_T_PriceSTextBox
        '
        Me.cap_P_T_PriceSTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.785R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_P_T_PriceSTextBox.Name = "cap_P_T_PriceSTextBox"
        Me.cap_P_T_PriceSTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_T_PriceSTextBox.Style.Font.Bold = True
        Me.cap_P_T_PriceSTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_T_PriceSTextBox.Value = "ขาย"
        '
        'cap_Price_BalancTextBox
        '
        Me.cap_Price_BalancTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.742R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Price_BalancTextBox.Name = "cap_Price_BalancTextBox"
        Me.cap_Price_BalancTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Price_BalancTextBox.Style.Font.Bold = True
        Me.cap_Price_BalancTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Price_BalancTextBox.Value = "กำไร"
        '
        'Bil_DateTHDataTextBox
        '
        Me.Bil_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_DateTHDataTextBox.Name = "Bil_DateTHDataTextBox"
        Me.Bil_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_DateTHDataTextBox.Value = "= Fields.Bil_DateTH"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.914R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'P_QtyoutDataTextBox
        '
        Me.P_QtyoutDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyoutDataTextBox.Name = "P_QtyoutDataTextBox"
        Me.P_QtyoutDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyoutDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyoutDataTextBox.Format = "{0:N2}"
        Me.P_QtyoutDataTextBox.Value = "= Fields.P_Qtyout"
        '
        'P_T_PriceDataTextBox
        '
        Me.P_T_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.828R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_T_PriceDataTextBox.Name = "P_T_PriceDataTextBox"
        Me.P_T_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_T_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_T_PriceDataTextBox.Format = "{0:N2}"
        Me.P_T_PriceDataTextBox.Value = "= Fields.P_T_Price"
        '
        'P_T_PriceSDataTextBox
        '
        Me.P_T_PriceSDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.785R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_T_PriceSDataTextBox.Name = "P_T_PriceSDataTextBox"
        Me.P_T_PriceSDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_T_PriceSDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_T_PriceSDataTextBox.Format = "{0:N2}"
        Me.P_T_PriceSDataTextBox.Value = "= Fields.P_T_PriceS"
        '
        'Price_BalancDataTextBox
        '
        Me.Price_BalancDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.742R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Price_BalancDataTextBox.Name = "Price_BalancDataTextBox"
        Me.Price_BalancDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Price_BalancDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Price_BalancDataTextBox.Format = "{0:N2}"
        Me.Price_BalancDataTextBox.Value = "= Fields.Price_Balanc"
        '
        'SUM_Price_BalancFooterTextBox
        '
        Me.SUM_Price_BalancFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_Price_BalancFooterTextBox.Name = "SUM_Price_BalancFooterTextBox"
        Me.SUM_Price_BalancFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_Price_BalancFooterTextBox.Style.Font.Bold = True
        Me.SUM_Price_BalancFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_Price_BalancFooterTextBox.Format = "{0:N2}"
        Me.SUM_Price_BalancFooterTextBox.Value = "= Sum(Fields.Price_Balanc)"
        '
        'lbl_SUM_Price_BalancFooterTextBox
        '
        Me.lbl_SUM_Price_BalancFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_Price_BalancFooterTextBox.Name = "lbl_SUM_Price_BalancFooterTextBox"
        Me.lbl_SUM_Price_BalancFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_Price_BalancFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_Price_BalancFooterTextBox.Value = "รวมกำไร"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Print_Preview_Cos_Sale_Balanc_Bil
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Print_Preview_Cos_Sale_Balanc_Bil"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Group_Name As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Heat_Bil_ID As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyoutTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_T_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_T_PriceSTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Price_BalancTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyoutDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_T_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_T_PriceSDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Price_BalancDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_Price_BalancFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_Price_BalancFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
