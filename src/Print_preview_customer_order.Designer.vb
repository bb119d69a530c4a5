Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class Print_preview_customer_order
    
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    
    Friend WithEvents Table1 As Telerik.Reporting.Table
    
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxReceiveStatusLabel As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxReceiveStatus As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel_suppiler As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBoxReceiveTypeLabel As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxReceiveType As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxReferenceLabel As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxReferenceNo As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxInvoiceLabel As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBoxInvoiceNo As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    
    Friend WithEvents SqlDataSource2 As Telerik.Reporting.SqlDataSource
    
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    
    Friend WithEvents txt_total_price As Telerik.Reporting.TextBox
    
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    
    Friend WithEvents txt_discountAmount As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_total_priceNext As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_vatAmount As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_total_price_Grand As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txt_remark As Telerik.Reporting.TextBox
    
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    
    Private Sub InitializeComponent()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_preview_customer_order))
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim descendantSelector1 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim descendantSelector2 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector
        Me.TextBox13 = New Telerik.Reporting.TextBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.DetailSection1 = New Telerik.Reporting.DetailSection
        Me.Table1 = New Telerik.Reporting.Table
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox9 = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.TextBox12 = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.SqlDataSource2 = New Telerik.Reporting.SqlDataSource
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.txt_shop_detail = New Telerik.Reporting.TextBox
        Me.txt_shop_name = New Telerik.Reporting.TextBox
        Me.txt_shop_add2 = New Telerik.Reporting.TextBox
        Me.txt_shop_phone_email = New Telerik.Reporting.TextBox
        Me.txt_shop_add = New Telerik.Reporting.TextBox
        Me.PictureBox1 = New Telerik.Reporting.PictureBox
        Me.TextBox30 = New Telerik.Reporting.TextBox
        Me.TextBox16 = New Telerik.Reporting.TextBox
        Me.TextBox15 = New Telerik.Reporting.TextBox
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.TextBoxReceiveStatusLabel = New Telerik.Reporting.TextBox
        Me.TextBoxReceiveStatus = New Telerik.Reporting.TextBox
        Me.TextBox18 = New Telerik.Reporting.TextBox
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.Panel_suppiler = New Telerik.Reporting.Panel
        Me.TextBox17 = New Telerik.Reporting.TextBox
        Me.TextBox19 = New Telerik.Reporting.TextBox
        Me.TextBox20 = New Telerik.Reporting.TextBox
        Me.TextBox39 = New Telerik.Reporting.TextBox
        Me.TextBox44 = New Telerik.Reporting.TextBox
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.Panel3 = New Telerik.Reporting.Panel
        Me.TextBoxReceiveTypeLabel = New Telerik.Reporting.TextBox
        Me.TextBoxReceiveType = New Telerik.Reporting.TextBox
        Me.TextBoxReferenceLabel = New Telerik.Reporting.TextBox
        Me.TextBoxReferenceNo = New Telerik.Reporting.TextBox
        Me.TextBoxInvoiceLabel = New Telerik.Reporting.TextBox
        Me.TextBoxInvoiceNo = New Telerik.Reporting.TextBox
        Me.TextBox22 = New Telerik.Reporting.TextBox
        Me.TextBox21 = New Telerik.Reporting.TextBox
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.txt_total_price = New Telerik.Reporting.TextBox
        Me.txt_discountAmount = New Telerik.Reporting.TextBox
        Me.txt_total_priceNext = New Telerik.Reporting.TextBox
        Me.txt_vatAmount = New Telerik.Reporting.TextBox
        Me.txt_total_price_Grand = New Telerik.Reporting.TextBox
        Me.TextBox27 = New Telerik.Reporting.TextBox
        Me.TextBox26 = New Telerik.Reporting.TextBox
        Me.TextBox25 = New Telerik.Reporting.TextBox
        Me.TextBox24 = New Telerik.Reporting.TextBox
        Me.TextBox23 = New Telerik.Reporting.TextBox
        Me.txt_remark = New Telerik.Reporting.TextBox
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.021, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.StyleName = "BlueOpal.TableHeader"
        Me.TextBox13.Value = "#"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.979, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "BlueOpal.TableHeader"
        Me.TextBox1.Value = "รหัสสินค้า"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.974, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "BlueOpal.TableHeader"
        Me.TextBox2.Value = "ชื่อสินค้า"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "BlueOpal.TableHeader"
        Me.TextBox3.Value = "จำนวนสั่ง"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "BlueOpal.TableHeader"
        Me.TextBox4.Value = "ราคา"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.63, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "BlueOpal.TableHeader"
        Me.TextBox5.Value = "ส่วนลด"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.37, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.5)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.StyleName = "BlueOpal.TableHeader"
        Me.TextBox6.Value = "รวมราคา"
        '
        'DetailSection1
        '
        Me.DetailSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(1.4, Double))
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.DetailSection1.Name = "DetailSection1"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(1.021, Double))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(2.979, Double))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(6.974, Double))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(1.63, Double))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(2.37, Double))))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double))))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox14)
        group.Name = "group"
        group.ReportItem = Me.TextBox13
        group1.Name = "pipe_code"
        group1.ReportItem = Me.TextBox1
        group2.Name = "pipe_name"
        group2.ReportItem = Me.TextBox2
        group3.Name = "quantity_ordered"
        group3.ReportItem = Me.TextBox3
        group4.Name = "unit_price"
        group4.ReportItem = Me.TextBox4
        group5.Name = "item_discount_amount"
        group5.ReportItem = Me.TextBox5
        group6.Name = "total_amount"
        group6.ReportItem = Me.TextBox6
        Me.Table1.ColumnGroups.Add(group)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.DataSource = Me.SqlDataSource2
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)))
        Me.Table1.Name = "Table1"
        group7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group7.Name = "detail"
        Me.Table1.RowGroups.Add(group7)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.974, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.4, Double)))
        Me.Table1.StyleName = "BlueOpal.TableNormal"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.979, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = "BlueOpal.TableBody"
        Me.TextBox7.Value = "= Fields.pipe_code"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.974, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = "BlueOpal.TableBody"
        Me.TextBox8.Value = "= Fields.pipe_name"
        '
        'TextBox9
        '
        Me.TextBox9.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = "BlueOpal.TableBody"
        Me.TextBox9.Value = "= Fields.quantity_ordered"
        '
        'TextBox10
        '
        Me.TextBox10.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = "BlueOpal.TableBody"
        Me.TextBox10.Value = "= Fields.unit_price"
        '
        'TextBox11
        '
        Me.TextBox11.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.63, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = "BlueOpal.TableBody"
        Me.TextBox11.Value = "= Fields.item_discount_amount"
        '
        'TextBox12
        '
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.37, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = "BlueOpal.TableBody"
        Me.TextBox12.Value = "= Fields.total_amount"
        '
        'TextBox14
        '
        Me.TextBox14.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.021, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7, Double)))
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = "BlueOpal.TableBody"
        Me.TextBox14.Value = "=RowNumber()"
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Me.SqlDataSource2.SelectCommand = resources.GetString("SqlDataSource2.SelectCommand")
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(6.5, Double))
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_shop_detail, Me.txt_shop_name, Me.txt_shop_add2, Me.txt_shop_phone_email, Me.txt_shop_add, Me.PictureBox1, Me.TextBox30, Me.TextBox16, Me.TextBox15, Me.TextBox54, Me.TextBox55, Me.TextBoxReceiveStatusLabel, Me.TextBoxReceiveStatus, Me.TextBox18, Me.Panel1, Me.pageInfoTextBox})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'txt_shop_detail
        '
        Me.txt_shop_detail.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_detail.CanGrow = True
        Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.444, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0, Double)))
        Me.txt_shop_detail.Name = "txt_shop_detail"
        Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.399, Double)))
        Me.txt_shop_detail.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_detail.Style.Font.Bold = False
        Me.txt_shop_detail.Style.Font.Name = "Tahoma"
        Me.txt_shop_detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_shop_detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_detail.StyleName = "Data"
        Me.txt_shop_detail.Value = ""
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.444, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_name.Style.Font.Bold = True
        Me.txt_shop_name.Style.Font.Name = "Tahoma"
        Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0)
        Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_name.StyleName = "Data"
        Me.txt_shop_name.Value = ""
        '
        'txt_shop_add2
        '
        Me.txt_shop_add2.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_add2.CanGrow = True
        Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.444, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.8, Double)))
        Me.txt_shop_add2.Name = "txt_shop_add2"
        Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.399, Double)))
        Me.txt_shop_add2.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add2.Style.Font.Name = "Tahoma"
        Me.txt_shop_add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_shop_add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add2.StyleName = "Data"
        Me.txt_shop_add2.Value = ""
        '
        'txt_shop_phone_email
        '
        Me.txt_shop_phone_email.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_phone_email.CanGrow = True
        Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.444, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.2, Double)))
        Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
        Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.401, Double)))
        Me.txt_shop_phone_email.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_phone_email.Style.Font.Name = "Tahoma"
        Me.txt_shop_phone_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_shop_phone_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_phone_email.StyleName = "Data"
        Me.txt_shop_phone_email.Value = ""
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_add.CanGrow = True
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.444, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.4, Double)))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.399, Double)))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.444, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.699, Double)))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.101, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.391, Double)))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.5, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.699, Double)))
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Value = "ใบรับออเดอร์ลูกค้า"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.101, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.4, Double)))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.003, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "วันที่ :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.4, Double)))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox15.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5)
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= Fields.customer_order_date_th"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.9, Double)))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.577, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox54.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "= Fields.customer_order_number"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.101, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.9, Double)))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.003, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "เลขที่บิล :"
        '
        'TextBoxReceiveStatusLabel
        '
        Me.TextBoxReceiveStatusLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.101, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.9, Double)))
        Me.TextBoxReceiveStatusLabel.Name = "TextBoxReceiveStatusLabel"
        Me.TextBoxReceiveStatusLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.003, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.605, Double)))
        Me.TextBoxReceiveStatusLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveStatusLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxReceiveStatusLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxReceiveStatusLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveStatusLabel.StyleName = "Caption"
        Me.TextBoxReceiveStatusLabel.Value = "สถานะ :"
        '
        'TextBoxReceiveStatus
        '
        Me.TextBoxReceiveStatus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.204, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.9, Double)))
        Me.TextBoxReceiveStatus.Name = "TextBoxReceiveStatus"
        Me.TextBoxReceiveStatus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.573, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.605, Double)))
        Me.TextBoxReceiveStatus.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.TextBoxReceiveStatus.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBoxReceiveStatus.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5)
        Me.TextBoxReceiveStatus.Style.Font.Bold = False
        Me.TextBoxReceiveStatus.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveStatus.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxReceiveStatus.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveStatus.StyleName = "Data"
        Me.TextBoxReceiveStatus.Value = "= Fields.order_status"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.101, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.091, Double)))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.5, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4, Double)))
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "CUSTOMER ORDER"
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel_suppiler, Me.Panel3})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(3.8, Double)))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.7, Double)))
        Me.Panel1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2)
        '
        'Panel_suppiler
        '
        Me.Panel_suppiler.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel_suppiler.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.TextBox39, Me.TextBox44, Me.TextBox43})
        Me.Panel_suppiler.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.Panel_suppiler.Name = "Panel_suppiler"
        Me.Panel_suppiler.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.8, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.5, Double)))
        Me.Panel_suppiler.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Panel_suppiler.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel_suppiler.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel_suppiler.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel_suppiler.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel_suppiler.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel_suppiler.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel_suppiler.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1)
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "= Fields.customer_name"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6, Double)))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.delivery_address"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6, Double)))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "ที่อยู่จัดส่ง :"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.StyleName = "Data"
        Me.TextBox39.Value = "ชื่อลูกค้า :"
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1, Double)))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = "Data"
        Me.TextBox44.Value = "= Fields.customer_order_phone"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1, Double)))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Bold = False
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = "Data"
        Me.TextBox43.Value = "เบอร์โทร :"
        '
        'Panel3
        '
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBoxReceiveTypeLabel, Me.TextBoxReceiveType, Me.TextBoxReferenceLabel, Me.TextBoxReferenceNo, Me.TextBoxInvoiceLabel, Me.TextBoxInvoiceNo, Me.TextBox22, Me.TextBox21})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.999, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.001, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.5, Double)))
        Me.Panel3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1)
        '
        'TextBoxReceiveTypeLabel
        '
        Me.TextBoxReceiveTypeLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)))
        Me.TextBoxReceiveTypeLabel.Name = "TextBoxReceiveTypeLabel"
        Me.TextBoxReceiveTypeLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.874, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBoxReceiveTypeLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveTypeLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxReceiveTypeLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxReceiveTypeLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveTypeLabel.StyleName = "Caption"
        Me.TextBoxReceiveTypeLabel.Value = "รูปแบบการชำระ :"
        '
        'TextBoxReceiveType
        '
        Me.TextBoxReceiveType.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.103, Double)))
        Me.TextBoxReceiveType.Name = "TextBoxReceiveType"
        Me.TextBoxReceiveType.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.8, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBoxReceiveType.Style.Font.Bold = False
        Me.TextBoxReceiveType.Style.Font.Name = "Tahoma"
        Me.TextBoxReceiveType.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxReceiveType.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReceiveType.StyleName = "Data"
        Me.TextBoxReceiveType.Value = "= Fields.payment_type"
        '
        'TextBoxReferenceLabel
        '
        Me.TextBoxReferenceLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6, Double)))
        Me.TextBoxReferenceLabel.Name = "TextBoxReferenceLabel"
        Me.TextBoxReferenceLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.874, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBoxReferenceLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxReferenceLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxReferenceLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxReferenceLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReferenceLabel.StyleName = "Caption"
        Me.TextBoxReferenceLabel.Value = "สถานะการชำระ :"
        '
        'TextBoxReferenceNo
        '
        Me.TextBoxReferenceNo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.201, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.603, Double)))
        Me.TextBoxReferenceNo.Name = "TextBoxReferenceNo"
        Me.TextBoxReferenceNo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.8, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBoxReferenceNo.Style.Font.Name = "Tahoma"
        Me.TextBoxReferenceNo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxReferenceNo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxReferenceNo.StyleName = "Data"
        Me.TextBoxReferenceNo.Value = "= Fields.payment_status"
        '
        'TextBoxInvoiceLabel
        '
        Me.TextBoxInvoiceLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1, Double)))
        Me.TextBoxInvoiceLabel.Name = "TextBoxInvoiceLabel"
        Me.TextBoxInvoiceLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.874, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBoxInvoiceLabel.Style.Font.Name = "Tahoma"
        Me.TextBoxInvoiceLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxInvoiceLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBoxInvoiceLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxInvoiceLabel.StyleName = "Caption"
        Me.TextBoxInvoiceLabel.Value = "วันเครดิต :"
        '
        'TextBoxInvoiceNo
        '
        Me.TextBoxInvoiceNo.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBoxInvoiceNo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.103, Double)))
        Me.TextBoxInvoiceNo.Name = "TextBoxInvoiceNo"
        Me.TextBoxInvoiceNo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.3, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBoxInvoiceNo.Style.Font.Name = "Tahoma"
        Me.TextBoxInvoiceNo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBoxInvoiceNo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxInvoiceNo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxInvoiceNo.StyleName = "Data"
        Me.TextBoxInvoiceNo.Value = "= Fields.credit_days"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.5, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.103, Double)))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.101, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.497, Double)))
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = "Caption"
        Me.TextBox22.Value = "ครบกำหนด :"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.601, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.103, Double)))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.399, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "= Fields.due_date_th"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.974, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.391, Double)))
        Me.pageInfoTextBox.Style.Color = System.Drawing.Color.Gray
        Me.pageInfoTextBox.Style.Font.Bold = False
        Me.pageInfoTextBox.Style.Font.Name = "Tahoma"
        Me.pageInfoTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "= 'หน้า ' + PageNumber +' / '+PageCount"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(0.8, Double))
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_total_price, Me.txt_discountAmount, Me.txt_total_priceNext, Me.txt_vatAmount, Me.txt_total_price_Grand, Me.TextBox27, Me.TextBox26, Me.TextBox25, Me.TextBox24, Me.TextBox23, Me.txt_remark})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.8, Double)))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Panel2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        '
        'txt_total_price
        '
        Me.txt_total_price.CanGrow = True
        Me.txt_total_price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_price.Format = "{0:N2}"
        Me.txt_total_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.6, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.txt_total_price.Name = "txt_total_price"
        Me.txt_total_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.374, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_total_price.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.txt_total_price.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_total_price.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.4)
        Me.txt_total_price.Style.Color = System.Drawing.Color.Black
        Me.txt_total_price.Style.Font.Bold = False
        Me.txt_total_price.Style.Font.Name = "Tahoma"
        Me.txt_total_price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_total_price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_price.StyleName = "Data"
        Me.txt_total_price.Value = "= Fields.total_before_discount"
        '
        'txt_discountAmount
        '
        Me.txt_discountAmount.CanGrow = True
        Me.txt_discountAmount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_discountAmount.Format = "{0:N2}"
        Me.txt_discountAmount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.6, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_discountAmount.Name = "txt_discountAmount"
        Me.txt_discountAmount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.374, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_discountAmount.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.txt_discountAmount.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_discountAmount.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.4)
        Me.txt_discountAmount.Style.Color = System.Drawing.Color.Black
        Me.txt_discountAmount.Style.Font.Bold = False
        Me.txt_discountAmount.Style.Font.Name = "Tahoma"
        Me.txt_discountAmount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_discountAmount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_discountAmount.StyleName = "Data"
        Me.txt_discountAmount.Value = "= Fields.discount_amount"
        '
        'txt_total_priceNext
        '
        Me.txt_total_priceNext.CanGrow = True
        Me.txt_total_priceNext.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_priceNext.Format = "{0:N2}"
        Me.txt_total_priceNext.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.6, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.001, Double)))
        Me.txt_total_priceNext.Name = "txt_total_priceNext"
        Me.txt_total_priceNext.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.374, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_total_priceNext.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.txt_total_priceNext.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_total_priceNext.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.4)
        Me.txt_total_priceNext.Style.Color = System.Drawing.Color.Black
        Me.txt_total_priceNext.Style.Font.Bold = False
        Me.txt_total_priceNext.Style.Font.Name = "Tahoma"
        Me.txt_total_priceNext.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_total_priceNext.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_priceNext.StyleName = "Data"
        Me.txt_total_priceNext.Value = "= Fields.amount_after_discount"
        '
        'txt_vatAmount
        '
        Me.txt_vatAmount.CanGrow = True
        Me.txt_vatAmount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_vatAmount.Format = "{0:N2}"
        Me.txt_vatAmount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.6, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.501, Double)))
        Me.txt_vatAmount.Name = "txt_vatAmount"
        Me.txt_vatAmount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.374, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_vatAmount.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.txt_vatAmount.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_vatAmount.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.4)
        Me.txt_vatAmount.Style.Color = System.Drawing.Color.Black
        Me.txt_vatAmount.Style.Font.Bold = False
        Me.txt_vatAmount.Style.Font.Name = "Tahoma"
        Me.txt_vatAmount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_vatAmount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_vatAmount.StyleName = "Data"
        Me.txt_vatAmount.Value = "= Fields.vat_amount"
        '
        'txt_total_price_Grand
        '
        Me.txt_total_price_Grand.CanGrow = True
        Me.txt_total_price_Grand.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_price_Grand.Format = "{0:N2}"
        Me.txt_total_price_Grand.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.6, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.001, Double)))
        Me.txt_total_price_Grand.Name = "txt_total_price_Grand"
        Me.txt_total_price_Grand.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.374, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_total_price_Grand.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txt_total_price_Grand.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_total_price_Grand.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.4)
        Me.txt_total_price_Grand.Style.Color = System.Drawing.Color.Black
        Me.txt_total_price_Grand.Style.Font.Bold = True
        Me.txt_total_price_Grand.Style.Font.Name = "Tahoma"
        Me.txt_total_price_Grand.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_total_price_Grand.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_price_Grand.StyleName = "Data"
        Me.txt_total_price_Grand.Value = "= Fields.net_total"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.348, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox27.Style.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.StyleName = "Data"
        Me.TextBox27.Value = "รวมราคา :"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.348, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox26.Style.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.Font.Name = "Tahoma"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox26.StyleName = "Data"
        Me.TextBox26.Value = "ส่วนลด :"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.001, Double)))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.348, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox25.Style.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "รวมราคาหลังส่วนลด :"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.501, Double)))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.348, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox24.Style.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Data"
        Me.TextBox24.Value = "ภาษีมูลค่าเพิ่ม :"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.2, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.001, Double)))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.348, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.TextBox23.Style.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "รวมสุทธิ :"
        '
        'txt_remark
        '
        Me.txt_remark.CanGrow = True
        Me.txt_remark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0, Double)))
        Me.txt_remark.Name = "txt_remark"
        Me.txt_remark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.9, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5, Double)))
        Me.txt_remark.Style.Color = System.Drawing.Color.Black
        Me.txt_remark.Style.Font.Name = "Tahoma"
        Me.txt_remark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txt_remark.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_remark.StyleName = "Data"
        Me.txt_remark.Value = "= IIf(Trim(IsNull(Fields.order_remark, '')) = '', '', 'หมายเหตุ : ' + IsNull(Fiel" & _
            "ds.order_remark, ''))"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(2.8, Double))
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Print_preview_customer_order
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.DetailSection1, Me.PageHeaderSection1, Me.PageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "Print_preview_customer_order"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(CType(10, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(10, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5, Double)))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.Table), "BlueOpal.TableNormal")})
        styleRule2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        styleRule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        styleRule2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1)
        styleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        styleRule2.Style.Font.Name = "Segoe UI"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        descendantSelector1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableBody")})
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {descendantSelector1})
        styleRule3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        styleRule3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        styleRule3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1)
        styleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        styleRule3.Style.Font.Name = "Segoe UI"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        descendantSelector2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableHeader")})
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {descendantSelector2})
        styleRule4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(249, Byte), Integer))
        styleRule4.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        styleRule4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        styleRule4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1)
        styleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        styleRule4.Style.Font.Name = "Segoe UI"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(CType(19.0, Double))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
