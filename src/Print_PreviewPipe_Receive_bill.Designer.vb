Partial Class Print_PreviewPipe_Receive_bill
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_PreviewPipe_Receive_bill))
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim descendantSelector1 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim descendantSelector2 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.DetailSection1 = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txt_shop_detail = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add2 = New Telerik.Reporting.TextBox()
        Me.txt_shop_phone_email = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBoxReceiveStatusLabel = New Telerik.Reporting.TextBox()
        Me.TextBoxReceiveStatus = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Panel_suppiler = New Telerik.Reporting.Panel()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBoxReceiveTypeLabel = New Telerik.Reporting.TextBox()
        Me.TextBoxReceiveType = New Telerik.Reporting.TextBox()
        Me.TextBoxReferenceLabel = New Telerik.Reporting.TextBox()
        Me.TextBoxReferenceNo = New Telerik.Reporting.TextBox()
        Me.TextBoxPaymentLabel = New Telerik.Reporting.TextBox()
        Me.TextBoxPayment = New Telerik.Reporting.TextBox()
        Me.TextBoxInvoiceLabel = New Telerik.Reporting.TextBox()
        Me.TextBoxInvoiceNo = New Telerik.Reporting.TextBox()
        Me.TextBoxTaxInvoiceLabel = New Telerik.Reporting.TextBox()
        Me.TextBoxTaxInvoiceNo = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBoxVatCaption = New Telerik.Reporting.TextBox()
        Me.txt_vat_amount = New Telerik.Reporting.TextBox()
        Me.TextBoxDiscountCaption = New Telerik.Reporting.TextBox()
        Me.txt_discount_amount = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.txt_net_total = New Telerik.Reporting.TextBox()
        Me.SqlDataSource2 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.912R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.StyleName = "BlueOpal.TableHeader"
        Me.TextBox27.Value = "#"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.988R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "BlueOpal.TableHeader"
        Me.TextBox1.Value = "รหัส"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.037R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "BlueOpal.TableHeader"
        Me.TextBox2.Value = "ชื่อสินค้า"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.855R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "BlueOpal.TableHeader"
        Me.TextBox4.Value = "สถานที่เก็บ"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.877R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.StyleName = "BlueOpal.TableHeader"
        Me.TextBox6.Value = "น้ำหนักstd"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.948R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "BlueOpal.TableHeader"
        Me.TextBox7.Value = "น้ำหนักจริง"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.718R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "BlueOpal.TableHeader"
        Me.TextBox8.Value = "ท่อข้อต่อ"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.461R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "BlueOpal.TableHeader"
        Me.TextBox9.Value = "ท่อแตก"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.566R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "BlueOpal.TableHeader"
        Me.TextBox10.Value = "ท่อตำหนิ"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.775R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "BlueOpal.TableHeader"
        Me.TextBox11.Value = "จำนวนรับ"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.092R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "BlueOpal.TableHeader"
        Me.TextBox12.Value = "ราคา"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.47R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5R)
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.StyleName = "BlueOpal.TableHeader"
        Me.TextBox13.Value = "รวมราคา"
        '
        'DetailSection1
        '
        Me.DetailSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3R)
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.DetailSection1.Name = "DetailSection1"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.912R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.037R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.855R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.877R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.948R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.718R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.461R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.566R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.775R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.092R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.47R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.732R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.732R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox28)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox37)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox38)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox40)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox42)
        Me.Table1.Body.SetCellContent(1, 4, Me.TextBox46)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox47)
        Me.Table1.Body.SetCellContent(1, 6, Me.TextBox48)
        Me.Table1.Body.SetCellContent(1, 7, Me.TextBox49)
        Me.Table1.Body.SetCellContent(1, 8, Me.TextBox50)
        Me.Table1.Body.SetCellContent(1, 9, Me.TextBox51)
        Me.Table1.Body.SetCellContent(1, 10, Me.TextBox52)
        Me.Table1.Body.SetCellContent(1, 11, Me.TextBox53)
        group1.Name = "group"
        group1.ReportItem = Me.TextBox27
        group2.Name = "pipe_code"
        group2.ReportItem = Me.TextBox1
        group3.Name = "pipe_name"
        group3.ReportItem = Me.TextBox2
        group4.Name = "warehouse_name"
        group4.ReportItem = Me.TextBox4
        group5.Name = "weight_std_kg"
        group5.ReportItem = Me.TextBox6
        group6.Name = "weight_actual_kg"
        group6.ReportItem = Me.TextBox7
        group7.Name = "pipe_joints"
        group7.ReportItem = Me.TextBox8
        group8.Name = "pipe_broken"
        group8.ReportItem = Me.TextBox9
        group9.Name = "pipe_defective"
        group9.ReportItem = Me.TextBox10
        group10.Name = "quantity"
        group10.ReportItem = Me.TextBox11
        group11.Name = "unit_cost"
        group11.ReportItem = Me.TextBox12
        group12.Name = "total_cost"
        group12.ReportItem = Me.TextBox13
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.DataSource = Me.SqlDataSource1
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.TextBox14, Me.TextBox15, Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox37, Me.TextBox38, Me.TextBox40, Me.TextBox42, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox27, Me.TextBox1, Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        group13.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group13.Name = "detail"
        group14.Name = "group1"
        Me.Table1.RowGroups.Add(group13)
        Me.Table1.RowGroups.Add(group14)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.Table1.StyleName = "BlueOpal.TableNormal"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.988R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = "BlueOpal.TableBody"
        Me.TextBox14.Value = "= Fields.pipe_code"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.037R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = "BlueOpal.TableBody"
        Me.TextBox15.Value = "= Fields.pipe_name"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.855R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = "BlueOpal.TableBody"
        Me.TextBox17.Value = "= Fields.location_display"
        '
        'TextBox19
        '
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.877R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = "BlueOpal.TableBody"
        Me.TextBox19.Value = "= Fields.weight_std_kg"
        '
        'TextBox20
        '
        Me.TextBox20.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.948R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = "BlueOpal.TableBody"
        Me.TextBox20.Value = "= Fields.weight_actual_kg"
        '
        'TextBox21
        '
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Format = "{0:N0}"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.718R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "BlueOpal.TableBody"
        Me.TextBox21.Value = "= Fields.pipe_joints"
        '
        'TextBox22
        '
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Format = "{0:N0}"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.461R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = "BlueOpal.TableBody"
        Me.TextBox22.Value = "= Fields.pipe_broken"
        '
        'TextBox23
        '
        Me.TextBox23.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.566R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = "BlueOpal.TableBody"
        Me.TextBox23.Value = "= Fields.pipe_defective"
        '
        'TextBox24
        '
        Me.TextBox24.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.775R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = "BlueOpal.TableBody"
        Me.TextBox24.Value = "= Fields.quantity"
        '
        'TextBox25
        '
        Me.TextBox25.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox25.Format = "{0:N2}"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.092R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = "BlueOpal.TableBody"
        Me.TextBox25.Value = "= Fields.unit_cost"
        '
        'TextBox26
        '
        Me.TextBox26.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.47R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox26.Style.Font.Name = "Tahoma"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = "BlueOpal.TableBody"
        Me.TextBox26.Value = "= Fields.total_cost"
        '
        'TextBox28
        '
        Me.TextBox28.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.912R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox28.Style.Font.Name = "Tahoma"
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = "BlueOpal.TableBody"
        Me.TextBox28.Value = "=RowNumber()"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.912R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = "BlueOpal.TableBody"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.988R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = "BlueOpal.TableBody"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.037R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = "BlueOpal.TableBody"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.855R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox42.Style.Font.Name = "Tahoma"
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = "BlueOpal.TableBody"
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.877R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = "BlueOpal.TableBody"
        '
        'TextBox47
        '
        Me.TextBox47.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox47.Format = "{0:N2}"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.948R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox47.Style.Font.Name = "Tahoma"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = "BlueOpal.TableBody"
        Me.TextBox47.Value = "= Sum(Fields.weight_actual_kg)"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.718R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = "BlueOpal.TableBody"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.461R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = "BlueOpal.TableBody"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.566R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.StyleName = "BlueOpal.TableBody"
        '
        'TextBox51
        '
        Me.TextBox51.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox51.Format = "{0:N0}"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.775R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox51.Style.Font.Name = "Tahoma"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = "BlueOpal.TableBody"
        Me.TextBox51.Value = "=  Sum(Fields.quantity)"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.092R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = "BlueOpal.TableBody"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.47R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox53.Style.Font.Name = "Tahoma"
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = "BlueOpal.TableBody"
        Me.TextBox53.Value = "= Format('{0:N2}', Sum(Fields.total_cost))"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.9R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_shop_detail, Me.txt_shop_name, Me.txt_shop_add2, Me.txt_shop_phone_email, Me.txt_shop_add, Me.PictureBox1, Me.TextBox32, Me.TextBox31, Me.TextBox30, Me.TextBox54, Me.TextBox55, Me.TextBoxReceiveStatusLabel, Me.TextBoxReceiveStatus, Me.TextBox29, Me.pageInfoTextBox, Me.Panel1})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'txt_shop_detail
        '
        Me.txt_shop_detail.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_detail.CanGrow = True
        Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_shop_detail.Name = "txt_shop_detail"
        Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.456R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_shop_detail.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_detail.Style.Font.Bold = False
        Me.txt_shop_detail.Style.Font.Name = "Tahoma"
        Me.txt_shop_detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_detail.StyleName = "Data"
        Me.txt_shop_detail.Value = ""
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.456R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_name.Style.Font.Bold = True
        Me.txt_shop_name.Style.Font.Name = "Tahoma"
        Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_name.StyleName = "Data"
        Me.txt_shop_name.Value = ""
        '
        'txt_shop_add2
        '
        Me.txt_shop_add2.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_add2.CanGrow = True
        Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txt_shop_add2.Name = "txt_shop_add2"
        Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.456R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_shop_add2.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add2.Style.Font.Name = "Tahoma"
        Me.txt_shop_add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add2.StyleName = "Data"
        Me.txt_shop_add2.Value = ""
        '
        'txt_shop_phone_email
        '
        Me.txt_shop_phone_email.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_phone_email.CanGrow = True
        Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
        Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.456R), Telerik.Reporting.Drawing.Unit.Cm(0.401R))
        Me.txt_shop_phone_email.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_phone_email.Style.Font.Name = "Tahoma"
        Me.txt_shop_phone_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_phone_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_phone_email.StyleName = "Data"
        Me.txt_shop_phone_email.Value = ""
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_add.CanGrow = True
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.456R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(1.699R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.043R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.TextBox32.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Value = "ใบรับเข้าสินค้า"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.043R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.003R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Name = "Tahoma"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "วันที่ :"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.142R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.577R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox30.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "= Fields.receive_date_th"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.142R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.577R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "= Fields.receive_number"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.043R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.003R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "เลขที่บิล :"
        '
        'TextBoxReceiveStatusLabel
        '
        Me.TextBoxReceiveStatusLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.043R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.TextBoxReceiveStatusLabel.Name = "TextBoxReceiveStatusLabel"
        Me.TextBoxReceiveStatusLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.003R), Telerik.Reporting.Drawing.Unit.Cm(0.605R))
        Me.TextBoxReceiveStatusLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveStatusLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxReceiveStatusLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxReceiveStatusLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveStatusLabel.StyleName = "Caption"
        Me.TextBoxReceiveStatusLabel.Value = "สถานะ :"
        '
        'TextBoxReceiveStatus
        '
        Me.TextBoxReceiveStatus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.146R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.TextBoxReceiveStatus.Name = "TextBoxReceiveStatus"
        Me.TextBoxReceiveStatus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.573R), Telerik.Reporting.Drawing.Unit.Cm(0.605R))
        Me.TextBoxReceiveStatus.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBoxReceiveStatus.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBoxReceiveStatus.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBoxReceiveStatus.Style.Font.Bold = False
        Me.TextBoxReceiveStatus.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveStatus.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxReceiveStatus.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveStatus.StyleName = "Data"
        Me.TextBoxReceiveStatus.Value = "= Fields.receive_status"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.043R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "PIPE RECEIVE"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.656R), Telerik.Reporting.Drawing.Unit.Cm(0.109R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Color = System.Drawing.Color.Gray
        Me.pageInfoTextBox.Style.Font.Bold = False
        Me.pageInfoTextBox.Style.Font.Name = "Tahoma"
        Me.pageInfoTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "= 'หน้า ' + PageNumber +' / '+PageCount"
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel_suppiler, Me.Panel3})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Panel1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'Panel_suppiler
        '
        Me.Panel_suppiler.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel_suppiler.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.TextBox34, Me.TextBox33, Me.TextBox39, Me.TextBox44, Me.TextBox43})
        Me.Panel_suppiler.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel_suppiler.Name = "Panel_suppiler"
        Me.Panel_suppiler.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.Panel_suppiler.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Panel_suppiler.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel_suppiler.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel_suppiler.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel_suppiler.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel_suppiler.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel_suppiler.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel_suppiler.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Name = "Tahoma"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "= Fields.supplier_name"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Name = "Tahoma"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = "Data"
        Me.TextBox34.Value = "= Fields.supplier_add"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = "ที่อยู่ :"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.StyleName = "Data"
        Me.TextBox39.Value = "ผู้จำหน่าย :"
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = "Data"
        Me.TextBox44.Value = "= Fields.supplier_taxid_phone"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Bold = False
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = "Data"
        Me.TextBox43.Value = "โทร :"
        '
        'Panel3
        '
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBoxReceiveTypeLabel, Me.TextBoxReceiveType, Me.TextBoxReferenceLabel, Me.TextBoxReferenceNo, Me.TextBoxPaymentLabel, Me.TextBoxPayment, Me.TextBoxInvoiceLabel, Me.TextBoxInvoiceNo, Me.TextBoxTaxInvoiceLabel, Me.TextBoxTaxInvoiceNo})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.7R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.Panel3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBoxReceiveTypeLabel
        '
        Me.TextBoxReceiveTypeLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.209R), Telerik.Reporting.Drawing.Unit.Cm(0.08R))
        Me.TextBoxReceiveTypeLabel.Name = "TextBoxReceiveTypeLabel"
        Me.TextBoxReceiveTypeLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxReceiveTypeLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveTypeLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxReceiveTypeLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxReceiveTypeLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveTypeLabel.StyleName = "Caption"
        Me.TextBoxReceiveTypeLabel.Value = "ประเภทรับเข้า :"
        '
        'TextBoxReceiveType
        '
        Me.TextBoxReceiveType.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.659R), Telerik.Reporting.Drawing.Unit.Cm(0.08R))
        Me.TextBoxReceiveType.Name = "TextBoxReceiveType"
        Me.TextBoxReceiveType.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxReceiveType.Style.Font.Bold = True
        Me.TextBoxReceiveType.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveType.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxReceiveType.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveType.StyleName = "Data"
        Me.TextBoxReceiveType.Value = "= Fields.receive_type"
        '
        'TextBoxReferenceLabel
        '
        Me.TextBoxReferenceLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.209R), Telerik.Reporting.Drawing.Unit.Cm(0.56R))
        Me.TextBoxReferenceLabel.Name = "TextBoxReferenceLabel"
        Me.TextBoxReferenceLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxReferenceLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxReferenceLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxReferenceLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxReferenceLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReferenceLabel.StyleName = "Caption"
        Me.TextBoxReferenceLabel.Value = "อ้างอิง :"
        '
        'TextBoxReferenceNo
        '
        Me.TextBoxReferenceNo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.659R), Telerik.Reporting.Drawing.Unit.Cm(0.56R))
        Me.TextBoxReferenceNo.Name = "TextBoxReferenceNo"
        Me.TextBoxReferenceNo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxReferenceNo.Style.Font.Name = "Tahoma"
        Me.TextBoxReferenceNo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxReferenceNo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReferenceNo.StyleName = "Data"
        Me.TextBoxReferenceNo.Value = "= Fields.reference_no"
        '
        'TextBoxPaymentLabel
        '
        Me.TextBoxPaymentLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.955R), Telerik.Reporting.Drawing.Unit.Cm(0.08R))
        Me.TextBoxPaymentLabel.Name = "TextBoxPaymentLabel"
        Me.TextBoxPaymentLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxPaymentLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxPaymentLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxPaymentLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxPaymentLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxPaymentLabel.StyleName = "Caption"
        Me.TextBoxPaymentLabel.Value = "การชำระ :"
        '
        'TextBoxPayment
        '
        Me.TextBoxPayment.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.755R), Telerik.Reporting.Drawing.Unit.Cm(0.08R))
        Me.TextBoxPayment.Name = "TextBoxPayment"
        Me.TextBoxPayment.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.577R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxPayment.Style.Font.Name = "Tahoma"
        Me.TextBoxPayment.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxPayment.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxPayment.StyleName = "Data"
        Me.TextBoxPayment.Value = "= Fields.payment_context"
        '
        'TextBoxInvoiceLabel
        '
        Me.TextBoxInvoiceLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.209R), Telerik.Reporting.Drawing.Unit.Cm(1.04R))
        Me.TextBoxInvoiceLabel.Name = "TextBoxInvoiceLabel"
        Me.TextBoxInvoiceLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxInvoiceLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxInvoiceLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxInvoiceLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxInvoiceLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxInvoiceLabel.StyleName = "Caption"
        Me.TextBoxInvoiceLabel.Value = "ใบส่งของ :"
        '
        'TextBoxInvoiceNo
        '
        Me.TextBoxInvoiceNo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.659R), Telerik.Reporting.Drawing.Unit.Cm(1.04R))
        Me.TextBoxInvoiceNo.Name = "TextBoxInvoiceNo"
        Me.TextBoxInvoiceNo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxInvoiceNo.Style.Font.Name = "Tahoma"
        Me.TextBoxInvoiceNo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxInvoiceNo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxInvoiceNo.StyleName = "Data"
        Me.TextBoxInvoiceNo.Value = "= Fields.supplier_invoice_no"
        '
        'TextBoxTaxInvoiceLabel
        '
        Me.TextBoxTaxInvoiceLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.005R), Telerik.Reporting.Drawing.Unit.Cm(0.58R))
        Me.TextBoxTaxInvoiceLabel.Name = "TextBoxTaxInvoiceLabel"
        Me.TextBoxTaxInvoiceLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.65R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxTaxInvoiceLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxTaxInvoiceLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxTaxInvoiceLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxTaxInvoiceLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxTaxInvoiceLabel.StyleName = "Caption"
        Me.TextBoxTaxInvoiceLabel.Value = "ใบภาษี :"
        '
        'TextBoxTaxInvoiceNo
        '
        Me.TextBoxTaxInvoiceNo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.755R), Telerik.Reporting.Drawing.Unit.Cm(0.58R))
        Me.TextBoxTaxInvoiceNo.Name = "TextBoxTaxInvoiceNo"
        Me.TextBoxTaxInvoiceNo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.627R), Telerik.Reporting.Drawing.Unit.Cm(0.42R))
        Me.TextBoxTaxInvoiceNo.Style.Font.Name = "Tahoma"
        Me.TextBoxTaxInvoiceNo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxTaxInvoiceNo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxTaxInvoiceNo.StyleName = "Data"
        Me.TextBoxTaxInvoiceNo.Value = "= Fields.supplier_tax_invoice_no"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBoxVatCaption, Me.txt_vat_amount, Me.TextBoxDiscountCaption, Me.txt_discount_amount, Me.TextBox36, Me.txt_net_total})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBoxVatCaption
        '
        Me.TextBoxVatCaption.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBoxVatCaption.Name = "TextBoxVatCaption"
        Me.TextBoxVatCaption.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.35R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBoxVatCaption.Style.Color = System.Drawing.Color.Black
        Me.TextBoxVatCaption.Style.Font.Bold = False
        Me.TextBoxVatCaption.Style.Font.Name = "Tahoma"
        Me.TextBoxVatCaption.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxVatCaption.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxVatCaption.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxVatCaption.StyleName = "Caption"
        Me.TextBoxVatCaption.Value = "ภาษี :"
        '
        'txt_vat_amount
        '
        Me.txt_vat_amount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.372R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_vat_amount.Name = "txt_vat_amount"
        Me.txt_vat_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.247R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_vat_amount.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.txt_vat_amount.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_vat_amount.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_vat_amount.Style.Color = System.Drawing.Color.Black
        Me.txt_vat_amount.Style.Font.Bold = False
        Me.txt_vat_amount.Style.Font.Name = "Tahoma"
        Me.txt_vat_amount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_vat_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_vat_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vat_amount.StyleName = "Data"
        Me.txt_vat_amount.Value = "= Format('{0:N2}', Max(Fields.vat_amount))"
        '
        'TextBoxDiscountCaption
        '
        Me.TextBoxDiscountCaption.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxDiscountCaption.Name = "TextBoxDiscountCaption"
        Me.TextBoxDiscountCaption.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.35R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBoxDiscountCaption.Style.Color = System.Drawing.Color.Black
        Me.TextBoxDiscountCaption.Style.Font.Bold = False
        Me.TextBoxDiscountCaption.Style.Font.Name = "Tahoma"
        Me.TextBoxDiscountCaption.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBoxDiscountCaption.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxDiscountCaption.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxDiscountCaption.StyleName = "Caption"
        Me.TextBoxDiscountCaption.Value = "ส่วนลด :"
        '
        'txt_discount_amount
        '
        Me.txt_discount_amount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.372R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_discount_amount.Name = "txt_discount_amount"
        Me.txt_discount_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.247R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_discount_amount.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.txt_discount_amount.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_discount_amount.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_discount_amount.Style.Color = System.Drawing.Color.Black
        Me.txt_discount_amount.Style.Font.Bold = False
        Me.txt_discount_amount.Style.Font.Name = "Tahoma"
        Me.txt_discount_amount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_discount_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_discount_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_discount_amount.StyleName = "Data"
        Me.txt_discount_amount.Value = "= Format('{0:N2}', Max(Fields.discount_amount))"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.8R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.35R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "รวมสุทธิ :"
        '
        'txt_net_total
        '
        Me.txt_net_total.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.372R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txt_net_total.Name = "txt_net_total"
        Me.txt_net_total.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.247R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_net_total.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.txt_net_total.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_net_total.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_net_total.Style.Font.Bold = False
        Me.txt_net_total.Style.Font.Name = "Tahoma"
        Me.txt_net_total.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_net_total.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_net_total.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_net_total.StyleName = "Data"
        Me.txt_net_total.Value = "= Format('{0:N2}', Max(Fields.net_total))"
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Me.SqlDataSource2.SelectCommand = resources.GetString("SqlDataSource2.SelectCommand")
        '
        'Print_PreviewPipe_Receive_bill
        '
        Me.DataSource = Me.SqlDataSource2
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.DetailSection1, Me.PageHeaderSection1, Me.PageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "Print_PreviewPipe_Receive_bill"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.Table), "BlueOpal.TableNormal")})
        styleRule2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        styleRule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        styleRule2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        styleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        styleRule2.Style.Font.Name = "Segoe UI"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        descendantSelector1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableBody")})
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {descendantSelector1})
        styleRule3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        styleRule3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        styleRule3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        styleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        styleRule3.Style.Font.Name = "Segoe UI"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        descendantSelector2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableHeader")})
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {descendantSelector2})
        styleRule4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(249, Byte), Integer))
        styleRule4.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        styleRule4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        styleRule4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        styleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        styleRule4.Style.Font.Name = "Segoe UI"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxReceiveStatusLabel As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxReceiveStatus As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel_suppiler As Telerik.Reporting.Panel
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxReceiveTypeLabel As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxReceiveType As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxReferenceLabel As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxReferenceNo As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxPaymentLabel As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxPayment As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxInvoiceLabel As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxInvoiceNo As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxTaxInvoiceLabel As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxTaxInvoiceNo As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBoxVatCaption As Telerik.Reporting.TextBox
    Friend WithEvents txt_vat_amount As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxDiscountCaption As Telerik.Reporting.TextBox
    Friend WithEvents txt_discount_amount As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents txt_net_total As Telerik.Reporting.TextBox
    Friend WithEvents SqlDataSource2 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
End Class
