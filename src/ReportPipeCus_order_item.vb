''' <summary>
''' Landscape A4 report of order lines. Its 27.704 cm width roughly fills the page inside the 10 mm
''' side margins.
''' </summary>
Public Class ReportPipeCus_order_item
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Holds only Table1, docked to fill it; the 1.4 cm height equals the 0.754 cm header row plus
    ''' the 0.646 cm body row.
    ''' </summary>
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Each header cell's width must equal its body column width, and the column groups must stay
    ''' in the same order as the body columns.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    ''' <summary>
    ''' TextBox12 to TextBox22 fill body columns 1 to 11, each bound to one query field; the column
    ''' widths, 0.891 through 2.004 cm, add up to about 27.70 cm, the table and report width.
    ''' </summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Count columns use {0:N0} and money columns use {0:N2}, both under the "en" culture, so
    ''' 1234.5 prints as 1,235 or 1,234.50 whatever the thread culture is.
    ''' </summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The select command is read from the resource file. The query must return every field named
    ''' in the cell expressions.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Body column 0 shows RowNumber(), which numbers the detail rows.
    ''' </summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Centered title at 11.5 cm in the header.
    ''' </summary>
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The shop text boxes have empty values here, so they print blank unless a value is set before
    ''' rendering.
    ''' </summary>
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is set here, and ScaleProportional keeps the image's aspect ratio inside the 2.444
    ''' by 1.699 cm box.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Docked to the bottom of the 3.7 cm header, so it sits at 3.301 cm.
    ''' </summary>
    Friend WithEvents txt_filter_detail As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Builds the page label from PageNumber and PageCount; 25.651 plus 2 cm ends just inside the
    ''' 27.704 cm width.
    ''' </summary>
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportPipeCus_order_item))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim DescendantSelector1 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim DescendantSelector2 As Telerik.Reporting.Drawing.DescendantSelector = New Telerik.Reporting.Drawing.DescendantSelector()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.DetailSection1 = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txt_shop_detail = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add2 = New Telerik.Reporting.TextBox()
        Me.txt_shop_phone_email = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_filter_detail = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.891R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.StyleName = "BlueOpal.TableHeader"
        Me.TextBox23.Value = "#"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "BlueOpal.TableHeader"
        Me.TextBox1.Value = "วันที่"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.693R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "BlueOpal.TableHeader"
        Me.TextBox2.Value = "เลขที่ออเดอร์"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.151R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "BlueOpal.TableHeader"
        Me.TextBox3.Value = "ชื่อลูกค้า"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.951R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "BlueOpal.TableHeader"
        Me.TextBox4.Value = "รหัส"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.397R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "BlueOpal.TableHeader"
        Me.TextBox5.Value = "ชื่อสินค้า"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.818R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.StyleName = "BlueOpal.TableHeader"
        Me.TextBox6.Value = "สถานะ"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.791R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "BlueOpal.TableHeader"
        Me.TextBox7.Value = "จำนวนผลิต"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.527R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "BlueOpal.TableHeader"
        Me.TextBox8.Value = "จำนวนสั่ง"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "BlueOpal.TableHeader"
        Me.TextBox9.Value = "ราคา"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.474R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "BlueOpal.TableHeader"
        Me.TextBox10.Value = "ส่วนลด"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004R), Telerik.Reporting.Drawing.Unit.Cm(0.754R))
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.6R)
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "BlueOpal.TableHeader"
        Me.TextBox11.Value = "รวมราคา"
        '
        'DetailSection1
        '
        Me.DetailSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4R)
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.DetailSection1.Name = "DetailSection1"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.891R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.693R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.151R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.951R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.397R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.791R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.527R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.474R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.004R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.646R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox24)
        TableGroup1.Name = "group"
        TableGroup1.ReportItem = Me.TextBox23
        TableGroup2.Name = "order_date_th"
        TableGroup2.ReportItem = Me.TextBox1
        TableGroup3.Name = "customer_order_number"
        TableGroup3.ReportItem = Me.TextBox2
        TableGroup4.Name = "customer_name"
        TableGroup4.ReportItem = Me.TextBox3
        TableGroup5.Name = "pipe_code"
        TableGroup5.ReportItem = Me.TextBox4
        TableGroup6.Name = "pipe_name"
        TableGroup6.ReportItem = Me.TextBox5
        TableGroup7.Name = "item_status"
        TableGroup7.ReportItem = Me.TextBox6
        TableGroup8.Name = "production_required"
        TableGroup8.ReportItem = Me.TextBox7
        TableGroup9.Name = "quantity_ordered"
        TableGroup9.ReportItem = Me.TextBox8
        TableGroup10.Name = "unit_price"
        TableGroup10.ReportItem = Me.TextBox9
        TableGroup11.Name = "discount_amount"
        TableGroup11.ReportItem = Me.TextBox10
        TableGroup12.Name = "total_amount"
        TableGroup12.ReportItem = Me.TextBox11
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup7)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup11)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.DataSource = Me.SqlDataSource1
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup13.Groupings.Add(New Telerik.Reporting.Grouping(CType(Nothing, String)))
        TableGroup13.Name = "detail"
        Me.Table1.RowGroups.Add(TableGroup13)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.704R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Table1.StyleName = "BlueOpal.TableNormal"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = "BlueOpal.TableBody"
        Me.TextBox12.Value = "= Fields.order_date_th"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.693R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = "BlueOpal.TableBody"
        Me.TextBox13.Value = "= Fields.customer_order_number"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.151R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = "BlueOpal.TableBody"
        Me.TextBox14.Value = "= Fields.customer_name"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.951R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = "BlueOpal.TableBody"
        Me.TextBox15.Value = "= Fields.pipe_code"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.397R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = "BlueOpal.TableBody"
        Me.TextBox16.Value = "= Fields.pipe_name"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.818R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = "BlueOpal.TableBody"
        Me.TextBox17.Value = "= Fields.item_status"
        '
        'TextBox18
        '
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Format = "{0:N0}"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.791R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = "BlueOpal.TableBody"
        Me.TextBox18.Value = "= Fields.production_required"
        '
        'TextBox19
        '
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.527R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = "BlueOpal.TableBody"
        Me.TextBox19.Value = "= Fields.quantity_ordered"
        '
        'TextBox20
        '
        Me.TextBox20.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = "BlueOpal.TableBody"
        Me.TextBox20.Value = "= Fields.unit_price"
        '
        'TextBox21
        '
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Format = "{0:N2}"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.474R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "BlueOpal.TableBody"
        Me.TextBox21.Value = "= Fields.discount_amount"
        '
        'TextBox22
        '
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = "BlueOpal.TableBody"
        Me.TextBox22.Value = "= Fields.total_amount"
        '
        'TextBox24
        '
        Me.TextBox24.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.891R), Telerik.Reporting.Drawing.Unit.Cm(0.646R))
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = "BlueOpal.TableBody"
        Me.TextBox24.Value = "=RowNumber()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.txt_shop_detail, Me.txt_shop_name, Me.txt_shop_add2, Me.txt_shop_phone_email, Me.txt_shop_add, Me.PictureBox1, Me.txt_filter_detail, Me.pageInfoTextBox})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.101R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Value = "รายละเอียดออเดอร์"
        '
        'txt_shop_detail
        '
        Me.txt_shop_detail.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_detail.CanGrow = True
        Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.514R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_shop_detail.Name = "txt_shop_detail"
        Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.754R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_shop_detail.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_detail.Style.Font.Bold = False
        Me.txt_shop_detail.Style.Font.Name = "Tahoma"
        Me.txt_shop_detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txt_shop_detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_detail.StyleName = "Data"
        Me.txt_shop_detail.Value = ""
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.514R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.754R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_name.Style.Font.Bold = True
        Me.txt_shop_name.Style.Font.Name = "Tahoma"
        Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_name.StyleName = "Data"
        Me.txt_shop_name.Value = ""
        '
        'txt_shop_add2
        '
        Me.txt_shop_add2.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_add2.CanGrow = True
        Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.514R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txt_shop_add2.Name = "txt_shop_add2"
        Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.754R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_shop_add2.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add2.Style.Font.Name = "Tahoma"
        Me.txt_shop_add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txt_shop_add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add2.StyleName = "Data"
        Me.txt_shop_add2.Value = ""
        '
        'txt_shop_phone_email
        '
        Me.txt_shop_phone_email.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_phone_email.CanGrow = True
        Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.514R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
        Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.754R), Telerik.Reporting.Drawing.Unit.Cm(0.401R))
        Me.txt_shop_phone_email.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_phone_email.Style.Font.Name = "Tahoma"
        Me.txt_shop_phone_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txt_shop_phone_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_phone_email.StyleName = "Data"
        Me.txt_shop_phone_email.Value = ""
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txt_shop_add.CanGrow = True
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.514R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.754R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.07R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(1.699R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_filter_detail
        '
        Me.txt_filter_detail.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.txt_filter_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.301R))
        Me.txt_filter_detail.Name = "txt_filter_detail"
        Me.txt_filter_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.704R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txt_filter_detail.Style.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_filter_detail.Style.Font.Name = "Tahoma"
        Me.txt_filter_detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txt_filter_detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_filter_detail.Value = "เงื่อนไขรายงาน : ทั้งหมด"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.651R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Color = System.Drawing.Color.Gray
        Me.pageInfoTextBox.Style.Font.Bold = False
        Me.pageInfoTextBox.Style.Font.Name = "Tahoma"
        Me.pageInfoTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "= 'หน้า ' + PageNumber +' / '+PageCount"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'ReportPipeCus_order_item
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.DetailSection1, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "ReportPipeCus_order_item"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.Table), "BlueOpal.TableNormal")})
        StyleRule2.Style.BorderColor.[Default] = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        StyleRule2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule2.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        StyleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        StyleRule2.Style.Font.Name = "Segoe UI"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        DescendantSelector1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableBody")})
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {DescendantSelector1})
        StyleRule3.Style.BorderColor.[Default] = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        StyleRule3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule3.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        StyleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        StyleRule3.Style.Font.Name = "Segoe UI"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        DescendantSelector2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "BlueOpal.TableHeader")})
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {DescendantSelector2})
        StyleRule4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(249, Byte), Integer))
        StyleRule4.Style.BorderColor.[Default] = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        StyleRule4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule4.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        StyleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(89, Byte), Integer))
        StyleRule4.Style.Font.Name = "Segoe UI"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.704R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
