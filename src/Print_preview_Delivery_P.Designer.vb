Partial Class Print_preview_Delivery_P

    '''<summary>
    '''Required method for Telerik Reporting designer support
    '''</summary>
    '''<remarks>
    '''The contents of this method are generated and maintained by the Telerik Reporting designer
    '''and should not be edited directly in the IDE.
    '''</remarks>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_preview_Delivery_P))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim DescendantSelector1 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim DescendantSelector2 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector()
        Me.DetailSection1 = New Telerik.Reporting.DetailSection()
        Me.DeliveryItems = New Telerik.Reporting.Panel()
        Me.txt_quantity = New Telerik.Reporting.TextBox()
        Me.txt_product_name = New Telerik.Reporting.TextBox()
        Me.txt_unit_price = New Telerik.Reporting.TextBox()
        Me.txt_total_amount = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource2 = New Telerik.Reporting.SqlDataSource()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txt_customer_name = New Telerik.Reporting.TextBox()
        Me.txt_delivery_date = New Telerik.Reporting.TextBox()
        Me.txt_delivery_month = New Telerik.Reporting.TextBox()
        Me.txt_delivery_year = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txt_total_price_text_thai = New Telerik.Reporting.TextBox()
        Me.lable_total_price = New Telerik.Reporting.TextBox()
        Me.txt_total_price = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DetailSection1
        '
        Me.DetailSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(134.0R)
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.DeliveryItems})
        Me.DetailSection1.Name = "DetailSection1"
        '
        'DeliveryItems
        '
        Me.DeliveryItems.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_quantity, Me.txt_product_name, Me.txt_unit_price, Me.txt_total_amount, Me.txt_total_price_text_thai, Me.lable_total_price, Me.txt_total_price})
        Me.DeliveryItems.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.DeliveryItems.Name = "DeliveryItems"
        Me.DeliveryItems.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(130.0R), Telerik.Reporting.Drawing.Unit.Mm(134.0R))
        '
        'txt_quantity
        '
        Me.txt_quantity.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_quantity.Format = "{0:N0}"
        Me.txt_quantity.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_quantity.Name = "txt_quantity"
        Me.txt_quantity.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.0R), Telerik.Reporting.Drawing.Unit.Mm(6.7R))
        Me.txt_quantity.Style.Font.Name = "Tahoma"
        Me.txt_quantity.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_quantity.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_quantity.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_quantity.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_quantity.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_quantity.StyleName = "BlueOpal.TableBody"
        Me.txt_quantity.Value = "= Fields.quantity"
        '
        'txt_product_name
        '
        Me.txt_product_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_product_name.Name = "txt_product_name"
        Me.txt_product_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(74.0R), Telerik.Reporting.Drawing.Unit.Mm(6.7R))
        Me.txt_product_name.Style.Font.Name = "Tahoma"
        Me.txt_product_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_product_name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_product_name.StyleName = "BlueOpal.TableBody"
        Me.txt_product_name.Value = "= Fields.item_product_name"
        '
        'txt_unit_price
        '
        Me.txt_unit_price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_unit_price.Format = "{0:N2}"
        Me.txt_unit_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_unit_price.Name = "txt_unit_price"
        Me.txt_unit_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(6.7R))
        Me.txt_unit_price.Style.Font.Name = "Tahoma"
        Me.txt_unit_price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_unit_price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_unit_price.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_unit_price.StyleName = "BlueOpal.TableBody"
        Me.txt_unit_price.Value = "= Fields.unit_price"
        '
        'txt_total_amount
        '
        Me.txt_total_amount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_amount.Format = "{0:N2}"
        Me.txt_total_amount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_total_amount.Name = "txt_total_amount"
        Me.txt_total_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.0R), Telerik.Reporting.Drawing.Unit.Mm(6.7R))
        Me.txt_total_amount.Style.Font.Name = "Tahoma"
        Me.txt_total_amount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_total_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_total_amount.StyleName = "BlueOpal.TableBody"
        Me.txt_total_amount.Value = "= Fields.total_amount"
        '
        'TextBox15
        '
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0:N0}"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = "BlueOpal.TableBody"
        Me.TextBox15.Value = ""
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Me.SqlDataSource2.SelectCommand = resources.GetString("SqlDataSource2.SelectCommand")
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(65.0R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_customer_name, Me.txt_delivery_date, Me.txt_delivery_month, Me.txt_delivery_year})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'txt_customer_name
        '
        Me.txt_customer_name.CanGrow = False
        Me.txt_customer_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(52.0R))
        Me.txt_customer_name.Name = "txt_customer_name"
        Me.txt_customer_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(125.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.txt_customer_name.Style.Font.Name = "Tahoma"
        Me.txt_customer_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_customer_name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_name.StyleName = "Data"
        Me.txt_customer_name.Value = "= Fields.customer_name+' ('+ Fields.customer_short_name+')'"
        '
        'txt_delivery_date
        '
        Me.txt_delivery_date.CanGrow = True
        Me.txt_delivery_date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(52.0R), Telerik.Reporting.Drawing.Unit.Mm(42.0R))
        Me.txt_delivery_date.Name = "txt_delivery_date"
        Me.txt_delivery_date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.txt_delivery_date.Style.Font.Name = "Tahoma"
        Me.txt_delivery_date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_delivery_date.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_delivery_date.StyleName = "Data"
        Me.txt_delivery_date.Value = ""
        '
        'txt_delivery_month
        '
        Me.txt_delivery_month.CanGrow = True
        Me.txt_delivery_month.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.0R), Telerik.Reporting.Drawing.Unit.Mm(42.0R))
        Me.txt_delivery_month.Name = "txt_delivery_month"
        Me.txt_delivery_month.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.txt_delivery_month.Style.Font.Name = "Tahoma"
        Me.txt_delivery_month.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_delivery_month.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_delivery_month.StyleName = "Data"
        Me.txt_delivery_month.Value = ""
        '
        'txt_delivery_year
        '
        Me.txt_delivery_year.CanGrow = True
        Me.txt_delivery_year.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(111.0R), Telerik.Reporting.Drawing.Unit.Mm(42.0R))
        Me.txt_delivery_year.Name = "txt_delivery_year"
        Me.txt_delivery_year.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(19.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.txt_delivery_year.Style.Font.Name = "Tahoma"
        Me.txt_delivery_year.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_delivery_year.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_delivery_year.StyleName = "Data"
        Me.txt_delivery_year.Value = ""
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(35.0R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'txt_total_price_text_thai
        '
        Me.txt_total_price_text_thai.CanGrow = False
        Me.txt_total_price_text_thai.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_price_text_thai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(120.6R))
        Me.txt_total_price_text_thai.Name = "txt_total_price_text_thai"
        Me.txt_total_price_text_thai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(70.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.txt_total_price_text_thai.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.txt_total_price_text_thai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_total_price_text_thai.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_total_price_text_thai.Style.Font.Name = "Tahoma"
        Me.txt_total_price_text_thai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_total_price_text_thai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_total_price_text_thai.StyleName = "Data"
        Me.txt_total_price_text_thai.Value = ""
        '
        'lable_total_price
        '
        Me.lable_total_price.CanGrow = True
        Me.lable_total_price.Culture = New System.Globalization.CultureInfo("")
        Me.lable_total_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(70.0R), Telerik.Reporting.Drawing.Unit.Mm(120.6R))
        Me.lable_total_price.Name = "lable_total_price"
        Me.lable_total_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.lable_total_price.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.lable_total_price.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lable_total_price.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.lable_total_price.Style.Font.Name = "Tahoma"
        Me.lable_total_price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lable_total_price.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lable_total_price.StyleName = "Data"
        Me.lable_total_price.Value = "รวมเป็นเงินทั้งสิ้น"
        '
        'txt_total_price
        '
        Me.txt_total_price.CanGrow = False
        Me.txt_total_price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_price.Format = "{0:N2}"
        Me.txt_total_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(105.0R), Telerik.Reporting.Drawing.Unit.Mm(120.6R))
        Me.txt_total_price.Name = "txt_total_price"
        Me.txt_total_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.txt_total_price.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.txt_total_price.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_total_price.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_total_price.Style.Font.Bold = True
        Me.txt_total_price.Style.Font.Name = "Tahoma"
        Me.txt_total_price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_price.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_total_price.StyleName = "Data"
        Me.txt_total_price.Value = ""
        '
        'Panel6
        '
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Panel6.Style.BorderColor.Left = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel6.Style.BorderColor.Top = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Print_preview_Delivery_P
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.DetailSection1, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "Print_preview_Delivery_P"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(150.0R), Telerik.Reporting.Drawing.Unit.Mm(250.0R))
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.Table), "BlueOpal.TableNormal")})
        StyleRule2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        StyleRule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        StyleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        StyleRule2.Style.Font.Name = "Segoe UI"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        DescendantSelector1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableBody")})
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {DescendantSelector1})
        StyleRule3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        StyleRule3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        StyleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        StyleRule3.Style.Font.Name = "Segoe UI"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        DescendantSelector2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableHeader")})
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {DescendantSelector2})
        StyleRule4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(249, Byte), Integer))
        StyleRule4.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        StyleRule4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        StyleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        StyleRule4.Style.Font.Name = "Segoe UI"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(140.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents DeliveryItems As Telerik.Reporting.Panel
    Friend WithEvents txt_product_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_unit_price As Telerik.Reporting.TextBox
    Friend WithEvents txt_total_amount As Telerik.Reporting.TextBox
    Friend WithEvents SqlDataSource2 As Telerik.Reporting.SqlDataSource
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents txt_delivery_date As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_quantity As Telerik.Reporting.TextBox
    Friend WithEvents txt_total_price_text_thai As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents txt_total_price As Telerik.Reporting.TextBox
    Friend WithEvents lable_total_price As Telerik.Reporting.TextBox
    Friend WithEvents txt_delivery_month As Telerik.Reporting.TextBox
    Friend WithEvents txt_delivery_year As Telerik.Reporting.TextBox
End Class
