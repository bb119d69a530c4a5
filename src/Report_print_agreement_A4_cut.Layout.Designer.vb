Partial Class Report_print_agreement_A4_cut
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_print_agreement_A4_cut))
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim Code128Encoder2 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Txt_Titel_Bill1 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Text_bill_number1 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Book_ID = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name1_2 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price_Lead_Thai1 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price_dok = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price_Lead_Thai1_2 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Lbl_Type_Dok = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Txt_Titel_Bill2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name2_2_2 = New Telerik.Reporting.TextBox()
        Me.Text_bill_number2 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add2_2 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.Txt_Shop_Phone2_2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Book_ID2_2 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name2222 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price_Lead_Thai2 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price_dok2 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price_Lead_Thai2_2 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.Visible = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseJumnum"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox58, Me.TextBox57, Me.TextBox2, Me.TextBox1})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.005R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox58.Style.Color = System.Drawing.Color.Gray
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.StyleName = "Caption"
        Me.TextBox58.Value = "พิมพ์"
        '
        'TextBox57
        '
        Me.TextBox57.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox57.Format = "{0:s}"
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.988R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox57.Style.Color = System.Drawing.Color.Gray
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(9.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox57.StyleName = "PageInfo"
        Me.TextBox57.Value = "=NOW()"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.912R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.005R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Gray
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "พิมพ์"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Format = "{0:s}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Gray
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "=NOW()"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(10.3R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.Panel1, Me.Panel2})
        Me.reportHeader.Name = "reportHeader"
        '
        'Shape1
        '
        Me.Shape1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.137R), Telerik.Reporting.Drawing.Unit.Cm(10.0R))
        Me.Shape1.Stretch = True
        Me.Shape1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Shape1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.Shape1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Titel_Bill1, Me.Txt_Shop_Name, Me.Text_bill_number1, Me.TextBox5, Me.Txt_Shop_Add, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.Barcode2, Me.Txt_Shop_Phone, Me.Txt_Shop_Book_ID, Me.TextBox31, Me.TextBox30, Me.TextBox29, Me.TextBox28, Me.TextBox27, Me.TextBox26, Me.TextBox25, Me.TextBox22, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.Txt_Shop_Name1_2, Me.TextBox21, Me.TextBox20, Me.Txt_Prd_Price, Me.TextBox23, Me.Txt_Prd_Price_Lead_Thai1, Me.TextBox24, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.Txt_Total_Price_dok, Me.TextBox51, Me.Txt_Prd_Price_Lead_Thai1_2, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.Lbl_Type_Dok, Me.TextBox38, Me.TextBox34, Me.TextBox32, Me.TextBox33, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox11, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox111, Me.TextBox3, Me.TextBox10, Me.TextBox54, Me.PictureBox1})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.542R), Telerik.Reporting.Drawing.Unit.Cm(10.3R))
        '
        'Txt_Titel_Bill1
        '
        Me.Txt_Titel_Bill1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Titel_Bill1.Name = "Txt_Titel_Bill1"
        Me.Txt_Titel_Bill1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Txt_Titel_Bill1.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Titel_Bill1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.Txt_Titel_Bill1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Titel_Bill1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Titel_Bill1.StyleName = "Title"
        Me.Txt_Titel_Bill1.Value = "ใบสัญญารับซื้อขายฝาก"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Name.Value = "= First(Fields.Shop_Name)"
        '
        'Text_bill_number1
        '
        Me.Text_bill_number1.CanGrow = True
        Me.Text_bill_number1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Text_bill_number1.Name = "Text_bill_number1"
        Me.Text_bill_number1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Text_bill_number1.Style.Font.Bold = True
        Me.Text_bill_number1.Style.Font.Name = "AngsanaUPC"
        Me.Text_bill_number1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Text_bill_number1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Text_bill_number1.Value = "= First(Fields.Contract_Number)"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "AngsanaUPC"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= First(Fields.Day_Start)"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.94R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.Txt_Shop_Add.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Add.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Add.Value = "= First(Fields.Shop_Address)+' '+ First(Fields.Shop_Address2)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox7.Style.Font.Name = "AngsanaUPC"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "เลขที่สัญญา :"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox8.Style.Font.Name = "AngsanaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "วันที่ :"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Gray
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "AngsanaUPC"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "ต้นฉบับ"
        '
        'Barcode2
        '
        Me.Barcode2.Encoder = Code128Encoder1
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(1.301R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799R), Telerik.Reporting.Drawing.Unit.Cm(0.999R))
        Me.Barcode2.Style.Font.Name = "Angsana New"
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode2.Value = "= First(Fields.Bil_ID)"
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.601R), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.339R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.Txt_Shop_Phone.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Phone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Phone.Value = ""
        '
        'Txt_Shop_Book_ID
        '
        Me.Txt_Shop_Book_ID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(2.899R))
        Me.Txt_Shop_Book_ID.Name = "Txt_Shop_Book_ID"
        Me.Txt_Shop_Book_ID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.34R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.Txt_Shop_Book_ID.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Book_ID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Book_ID.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Book_ID.Value = ""
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Name = "AngsanaUPC"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "ข้าพเจ้า"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Name = "AngsanaUPC"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "= First(Fields.Cus_Name_Last)"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Name = "AngsanaUPC"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "เลขที่บัตรประจำตัวประชาชน"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.504R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Name = "AngsanaUPC"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "= First(Fields.Cus_ID)"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.78R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Name = "AngsanaUPC"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.StyleName = "Data"
        Me.TextBox27.Value = "= First(Fields.Cus_Address)+"" ""+ First(Fields.Cus_Address2)"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.78R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.Font.Name = "Angsana New"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox26.StyleName = "Data"
        Me.TextBox26.Value = "ที่อยู่"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.58R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Name = "AngsanaUPC"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "เบอร์โทร"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.98R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.323R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Name = "AngsanaUPC"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "= First(Fields.Cus_Phone)"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Name = "Angsana New"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "ได้นำ"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.213R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Name = "AngsanaUPC"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= First(Fields.Prd_Type)"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.213R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.285R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Name = "AngsanaUPC"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= First(Fields.Prd_ID)"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "AngsanaUPC"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "Serial Number"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.498R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.943R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Name = "AngsanaUPC"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "หมายเลข IMEI/Part Number"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.443R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.861R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Name = "AngsanaUPC"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "= First(Fields.Prd_IMEI)"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.987R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Name = "AngsanaUPC"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "อุปกรณ์เสริม/ตำหนิ/หมายเหตุ"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.302R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Name = "AngsanaUPC"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= First(Fields.Prd_Remark)"
        '
        'Txt_Shop_Name1_2
        '
        Me.Txt_Shop_Name1_2.CanGrow = True
        Me.Txt_Shop_Name1_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.209R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.Txt_Shop_Name1_2.Name = "Txt_Shop_Name1_2"
        Me.Txt_Shop_Name1_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.094R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Shop_Name1_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Shop_Name1_2.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Shop_Name1_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Name1_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Name1_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name1_2.StyleName = "Data"
        Me.Txt_Shop_Name1_2.Value = "Shop_Name"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.196R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Name = "AngsanaUPC"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "มาขายฝากให้กับร้าน"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.39R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "AngsanaUPC"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "เป็นเงิน"
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.CanGrow = True
        Me.Txt_Prd_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Prd_Price.Format = "{0:N2}"
        Me.Txt_Prd_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.412R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Prd_Price.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Prd_Price.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Prd_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Prd_Price.StyleName = "Data"
        Me.Txt_Prd_Price.Value = "= First(Fields.Prd_Price)"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.412R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "AngsanaUPC"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "บาท"
        '
        'Txt_Prd_Price_Lead_Thai1
        '
        Me.Txt_Prd_Price_Lead_Thai1.CanGrow = True
        Me.Txt_Prd_Price_Lead_Thai1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.312R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.Txt_Prd_Price_Lead_Thai1.Name = "Txt_Prd_Price_Lead_Thai1"
        Me.Txt_Prd_Price_Lead_Thai1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.992R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Prd_Price_Lead_Thai1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Prd_Price_Lead_Thai1.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price_Lead_Thai1.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price_Lead_Thai1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Prd_Price_Lead_Thai1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Prd_Price_Lead_Thai1.StyleName = "Data"
        Me.Txt_Prd_Price_Lead_Thai1.Value = "Txt_Prd_Price_Lead"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Name = "AngsanaUPC"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox24.StyleName = "Data"
        Me.TextBox24.Value = resources.GetString("TextBox24.Value")
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.987R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox45.Style.Font.Bold = False
        Me.TextBox45.Style.Font.Name = "AngsanaUPC"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox45.StyleName = "Data"
        Me.TextBox45.Value = "ข้าพเจ้าจะมาซื้อคืนภายในวันที่"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.315R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Name = "AngsanaUPC"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.StyleName = "Data"
        Me.TextBox46.Value = "= First(Fields.Day_END)"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.315R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox47.Style.Font.Bold = False
        Me.TextBox47.Style.Font.Name = "AngsanaUPC"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.StyleName = "Data"
        Me.TextBox47.Value = "พร้อมค่าบริการ"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox48.Format = "{0:N2}"
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.616R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.979R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.Color = System.Drawing.Color.Navy
        Me.TextBox48.Style.Font.Name = "AngsanaUPC"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "= First(Fields.Prd_Price_Next)"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.38R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Name = "AngsanaUPC"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "รวมแล้วเป็นเงิน"
        '
        'Txt_Total_Price_dok
        '
        Me.Txt_Total_Price_dok.CanGrow = True
        Me.Txt_Total_Price_dok.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Price_dok.Format = "{0:N2}"
        Me.Txt_Total_Price_dok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.393R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.Txt_Total_Price_dok.Name = "Txt_Total_Price_dok"
        Me.Txt_Total_Price_dok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Total_Price_dok.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Total_Price_dok.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Total_Price_dok.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Total_Price_dok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Total_Price_dok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Price_dok.StyleName = "Data"
        Me.Txt_Total_Price_dok.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.293R), Telerik.Reporting.Drawing.Unit.Cm(6.601R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.Font.Name = "AngsanaUPC"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.StyleName = "Data"
        Me.TextBox51.Value = "บาท"
        '
        'Txt_Prd_Price_Lead_Thai1_2
        '
        Me.Txt_Prd_Price_Lead_Thai1_2.CanGrow = True
        Me.Txt_Prd_Price_Lead_Thai1_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.494R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.Txt_Prd_Price_Lead_Thai1_2.Name = "Txt_Prd_Price_Lead_Thai1_2"
        Me.Txt_Prd_Price_Lead_Thai1_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.809R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Prd_Price_Lead_Thai1_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Prd_Price_Lead_Thai1_2.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price_Lead_Thai1_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price_Lead_Thai1_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Prd_Price_Lead_Thai1_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Prd_Price_Lead_Thai1_2.StyleName = "Data"
        Me.Txt_Prd_Price_Lead_Thai1_2.Value = "Txt_Prd_Price_Lead"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.413R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.795R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Name = "AngsanaUPC"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.StyleName = "Data"
        Me.TextBox39.Value = "ยี่ห้อ"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.208R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.43R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Name = "AngsanaUPC"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "= First(Fields.Prd_Bran)"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.442R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.861R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Name = "AngsanaUPC"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "= First(Fields.Prd_Name)"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.641R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Name = "AngsanaUPC"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.StyleName = "Data"
        Me.TextBox42.Value = "รุ่น"
        '
        'Lbl_Type_Dok
        '
        Me.Lbl_Type_Dok.CanGrow = True
        Me.Lbl_Type_Dok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.595R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.Lbl_Type_Dok.Name = "Lbl_Type_Dok"
        Me.Lbl_Type_Dok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.709R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Type_Dok.Style.Font.Bold = False
        Me.Lbl_Type_Dok.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Type_Dok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Lbl_Type_Dok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Type_Dok.StyleName = "Data"
        Me.Lbl_Type_Dok.Value = "บาท"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.035R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "AngsanaUPC"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "ผู้ขายฝาก"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox34.Format = "{0:N2}"
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.115R), Telerik.Reporting.Drawing.Unit.Cm(9.922R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.979R), Telerik.Reporting.Drawing.Unit.Cm(0.278R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Name = "AngsanaUPC"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = "Data"
        Me.TextBox34.Value = "= ""( ""+First(Fields.Cus_Name_Last)+"" )"""
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.115R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.121R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Style.Font.Name = "AngsanaUPC"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "ลงชื่อ"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.236R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Name = "AngsanaUPC"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = ""
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.244R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.07R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Name = "AngsanaUPC"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "ลงชื่อ"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.244R), Telerik.Reporting.Drawing.Unit.Cm(9.922R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.248R), Telerik.Reporting.Drawing.Unit.Cm(0.278R))
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Name = "AngsanaUPC"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = "Data"
        Me.TextBox36.Value = "= ""( ""+First(Fields.EM_Name)+"" )"""
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.515R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.787R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Name = "AngsanaUPC"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox37.StyleName = "Data"
        Me.TextBox37.Value = "ผู้รับซื้อฝาก"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.315R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "AngsanaUPC"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = ""
        '
        'TextBox105
        '
        Me.TextBox105.CanGrow = True
        Me.TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(7.7R))
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox105.Style.Font.Bold = False
        Me.TextBox105.Style.Font.Name = "AngsanaUPC"
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox105.StyleName = "Data"
        Me.TextBox105.Value = "1. หากพ้นกำหนดวันซื้อคืนข้างต้นถือว่าผู้ขายสละสิทธิ์  สินค้าถือเป็นกรรมสิทธิ์ของทางร้าน"& _
    "โดยชอบธรรม และไม่ต้องบอกกล่าวให้ผู้ฝากขายรับทราบ"
        '
        'TextBox106
        '
        Me.TextBox106.CanGrow = True
        Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.1R))
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox106.Style.Font.Bold = False
        Me.TextBox106.Style.Font.Name = "AngsanaUPC"
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox106.StyleName = "Data"
        Me.TextBox106.Value = resources.GetString("TextBox106.Value")
        '
        'TextBox107
        '
        Me.TextBox107.CanGrow = True
        Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.501R))
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox107.Style.Font.Bold = False
        Me.TextBox107.Style.Font.Name = "AngsanaUPC"
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox107.StyleName = "Data"
        Me.TextBox107.Value = "3. ผู้ขายฝากต้องนำบัตรประจำตัวประชาชนหรือสำเนามาซื้อสินค้าที่ขายฝากใว้คืนด้วยทุกคร"& _
    "ั้ง"
        '
        'TextBox111
        '
        Me.TextBox111.CanGrow = True
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.901R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox111.Style.Font.Bold = False
        Me.TextBox111.Style.Font.Name = "AngsanaUPC"
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox111.StyleName = "Data"
        Me.TextBox111.Value = "หมายเหตุ      กรณีสินค้าสูญหายหรือสูญเสีย ซึ่งพิสุจน์ได้ว่าถูกโจรกรรมหรือเนื่องจาก"& _
    "ภัยธรรมชาติ  ทางร้านไม่ต้องชดใช้หรือรับผิดชอบใดๆทั้งสิน"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(7.4R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "AngsanaUPC"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "           เงื่อนไขการบริการ"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Name = "AngsanaUPC"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "โทรศัพท์ :"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.898R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Name = "AngsanaUPC"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "เลขที่บัญชี :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Titel_Bill2, Me.Txt_Shop_Name2_2_2, Me.Text_bill_number2, Me.TextBox93, Me.Txt_Shop_Add2_2, Me.TextBox91, Me.TextBox90, Me.TextBox89, Me.Barcode1, Me.Txt_Shop_Phone2_2, Me.Txt_Shop_Book_ID2_2, Me.TextBox86, Me.TextBox85, Me.TextBox84, Me.TextBox83, Me.TextBox82, Me.TextBox81, Me.TextBox80, Me.TextBox79, Me.TextBox78, Me.TextBox77, Me.TextBox76, Me.TextBox75, Me.TextBox74, Me.TextBox73, Me.TextBox72, Me.TextBox71, Me.Txt_Shop_Name2222, Me.TextBox69, Me.TextBox68, Me.TextBox67, Me.TextBox66, Me.Txt_Prd_Price_Lead_Thai2, Me.TextBox64, Me.TextBox63, Me.TextBox62, Me.TextBox61, Me.TextBox60, Me.TextBox59, Me.Txt_Total_Price_dok2, Me.TextBox55, Me.Txt_Prd_Price_Lead_Thai2_2, Me.TextBox53, Me.TextBox52, Me.TextBox50, Me.TextBox44, Me.TextBox43, Me.TextBox104, Me.TextBox103, Me.TextBox102, Me.TextBox101, Me.TextBox100, Me.TextBox99, Me.TextBox98, Me.TextBox97, Me.TextBox110, Me.TextBox109, Me.TextBox108, Me.TextBox112, Me.TextBox6, Me.TextBox65, Me.TextBox56, Me.PictureBox2})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.542R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.658R), Telerik.Reporting.Drawing.Unit.Cm(10.3R))
        '
        'Txt_Titel_Bill2
        '
        Me.Txt_Titel_Bill2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.558R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Titel_Bill2.Name = "Txt_Titel_Bill2"
        Me.Txt_Titel_Bill2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Txt_Titel_Bill2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Titel_Bill2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.Txt_Titel_Bill2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Titel_Bill2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Titel_Bill2.StyleName = "Title"
        Me.Txt_Titel_Bill2.Value = "ใบสัญญารับซื้อขายฝาก"
        '
        'Txt_Shop_Name2_2_2
        '
        Me.Txt_Shop_Name2_2_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Txt_Shop_Name2_2_2.Name = "Txt_Shop_Name2_2_2"
        Me.Txt_Shop_Name2_2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.Txt_Shop_Name2_2_2.Style.Font.Bold = True
        Me.Txt_Shop_Name2_2_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Name2_2_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Name2_2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Name2_2_2.Value = "= First(Fields.Shop_Name)"
        '
        'Text_bill_number2
        '
        Me.Text_bill_number2.CanGrow = True
        Me.Text_bill_number2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.658R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Text_bill_number2.Name = "Text_bill_number2"
        Me.Text_bill_number2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Text_bill_number2.Style.Font.Bold = True
        Me.Text_bill_number2.Style.Font.Name = "AngsanaUPC"
        Me.Text_bill_number2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Text_bill_number2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Text_bill_number2.Value = "= First(Fields.Contract_Number)"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.658R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox93.Style.Font.Bold = True
        Me.TextBox93.Style.Font.Name = "AngsanaUPC"
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= First(Fields.Day_Start)"
        '
        'Txt_Shop_Add2_2
        '
        Me.Txt_Shop_Add2_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.Txt_Shop_Add2_2.Name = "Txt_Shop_Add2_2"
        Me.Txt_Shop_Add2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.252R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.Txt_Shop_Add2_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Add2_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Add2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Add2_2.Value = "= First(Fields.Shop_Address)+' '+ First(Fields.Shop_Address2)"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.758R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox91.Style.Font.Name = "AngsanaUPC"
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "เลขที่สัญญา :"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.758R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox90.Style.Font.Name = "AngsanaUPC"
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "วันที่ :"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.658R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox89.Style.Color = System.Drawing.Color.Gray
        Me.TextBox89.Style.Font.Bold = True
        Me.TextBox89.Style.Font.Name = "AngsanaUPC"
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "สำเนา"
        '
        'Barcode1
        '
        Me.Barcode1.Encoder = Code128Encoder2
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.758R), Telerik.Reporting.Drawing.Unit.Cm(1.301R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799R), Telerik.Reporting.Drawing.Unit.Cm(0.999R))
        Me.Barcode1.Style.Font.Name = "Angsana New"
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Value = "= First(Fields.Bil_ID)"
        '
        'Txt_Shop_Phone2_2
        '
        Me.Txt_Shop_Phone2_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.758R), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.Txt_Shop_Phone2_2.Name = "Txt_Shop_Phone2_2"
        Me.Txt_Shop_Phone2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.652R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.Txt_Shop_Phone2_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Phone2_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Phone2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Phone2_2.Value = ""
        '
        'Txt_Shop_Book_ID2_2
        '
        Me.Txt_Shop_Book_ID2_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.757R), Telerik.Reporting.Drawing.Unit.Cm(2.899R))
        Me.Txt_Shop_Book_ID2_2.Name = "Txt_Shop_Book_ID2_2"
        Me.Txt_Shop_Book_ID2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.653R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.Txt_Shop_Book_ID2_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Book_ID2_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Book_ID2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Book_ID2_2.Value = ""
        '
        'TextBox86
        '
        Me.TextBox86.CanGrow = True
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox86.Style.Font.Bold = False
        Me.TextBox86.Style.Font.Name = "AngsanaUPC"
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox86.StyleName = "Data"
        Me.TextBox86.Value = "ข้าพเจ้า"
        '
        'TextBox85
        '
        Me.TextBox85.CanGrow = True
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.358R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox85.Style.Color = System.Drawing.Color.Navy
        Me.TextBox85.Style.Font.Name = "AngsanaUPC"
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.StyleName = "Data"
        Me.TextBox85.Value = "= First(Fields.Cus_Name_Last)"
        '
        'TextBox84
        '
        Me.TextBox84.CanGrow = True
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.458R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox84.Style.Font.Bold = False
        Me.TextBox84.Style.Font.Name = "AngsanaUPC"
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.StyleName = "Data"
        Me.TextBox84.Value = "เลขที่บัตรประจำตัวประชาชน"
        '
        'TextBox83
        '
        Me.TextBox83.CanGrow = True
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.662R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox83.Style.Color = System.Drawing.Color.Navy
        Me.TextBox83.Style.Font.Name = "AngsanaUPC"
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.StyleName = "Data"
        Me.TextBox83.Value = "= First(Fields.Cus_ID)"
        '
        'TextBox82
        '
        Me.TextBox82.CanGrow = True
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.938R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox82.Style.Color = System.Drawing.Color.Navy
        Me.TextBox82.Style.Font.Name = "AngsanaUPC"
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox82.StyleName = "Data"
        Me.TextBox82.Value = "= First(Fields.Cus_Address)+"" ""+ First(Fields.Cus_Address2)"
        '
        'TextBox81
        '
        Me.TextBox81.CanGrow = True
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.78R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox81.Style.Font.Bold = False
        Me.TextBox81.Style.Font.Name = "Angsana New"
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox81.StyleName = "Data"
        Me.TextBox81.Value = "ที่อยู่"
        '
        'TextBox80
        '
        Me.TextBox80.CanGrow = True
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.738R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox80.Style.Font.Bold = False
        Me.TextBox80.Style.Font.Name = "AngsanaUPC"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.StyleName = "Data"
        Me.TextBox80.Value = "เบอร์โทร"
        '
        'TextBox79
        '
        Me.TextBox79.CanGrow = True
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.138R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.323R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox79.Style.Color = System.Drawing.Color.Navy
        Me.TextBox79.Style.Font.Name = "AngsanaUPC"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.StyleName = "Data"
        Me.TextBox79.Value = "= First(Fields.Cus_Phone)"
        '
        'TextBox78
        '
        Me.TextBox78.CanGrow = True
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox78.Style.Font.Bold = False
        Me.TextBox78.Style.Font.Name = "Angsana New"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox78.StyleName = "Data"
        Me.TextBox78.Value = "ได้นำ"
        '
        'TextBox77
        '
        Me.TextBox77.CanGrow = True
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.358R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.213R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Name = "AngsanaUPC"
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.StyleName = "Data"
        Me.TextBox77.Value = "= First(Fields.Prd_Type)"
        '
        'TextBox76
        '
        Me.TextBox76.CanGrow = True
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.371R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.285R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox76.Style.Color = System.Drawing.Color.Navy
        Me.TextBox76.Style.Font.Name = "AngsanaUPC"
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.StyleName = "Data"
        Me.TextBox76.Value = "= First(Fields.Prd_ID)"
        '
        'TextBox75
        '
        Me.TextBox75.CanGrow = True
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox75.Style.Font.Bold = False
        Me.TextBox75.Style.Font.Name = "AngsanaUPC"
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox75.StyleName = "Data"
        Me.TextBox75.Value = "Serial Number"
        '
        'TextBox74
        '
        Me.TextBox74.CanGrow = True
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.656R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.943R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox74.Style.Font.Bold = False
        Me.TextBox74.Style.Font.Name = "AngsanaUPC"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox74.StyleName = "Data"
        Me.TextBox74.Value = "หมายเลข IMEI/Part Number"
        '
        'TextBox73
        '
        Me.TextBox73.CanGrow = True
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.601R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.861R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Name = "AngsanaUPC"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.StyleName = "Data"
        Me.TextBox73.Value = "= First(Fields.Prd_IMEI)"
        '
        'TextBox72
        '
        Me.TextBox72.CanGrow = True
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.987R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox72.Style.Font.Bold = False
        Me.TextBox72.Style.Font.Name = "AngsanaUPC"
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox72.StyleName = "Data"
        Me.TextBox72.Value = "อุปกรณ์เสริม/ตำหนิ/หมายเหตุ"
        '
        'TextBox71
        '
        Me.TextBox71.CanGrow = True
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.158R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox71.Style.Color = System.Drawing.Color.Navy
        Me.TextBox71.Style.Font.Name = "AngsanaUPC"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox71.StyleName = "Data"
        Me.TextBox71.Value = "= First(Fields.Prd_Remark)"
        '
        'Txt_Shop_Name2222
        '
        Me.Txt_Shop_Name2222.CanGrow = True
        Me.Txt_Shop_Name2222.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.367R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.Txt_Shop_Name2222.Name = "Txt_Shop_Name2222"
        Me.Txt_Shop_Name2222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.095R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Shop_Name2222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Shop_Name2222.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Shop_Name2222.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Shop_Name2222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Shop_Name2222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name2222.StyleName = "Data"
        Me.Txt_Shop_Name2222.Value = "Shop_Name"
        '
        'TextBox69
        '
        Me.TextBox69.CanGrow = True
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.196R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox69.Style.Font.Bold = False
        Me.TextBox69.Style.Font.Name = "AngsanaUPC"
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox69.StyleName = "Data"
        Me.TextBox69.Value = "มาขายฝากให้กับร้าน"
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = True
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.39R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox68.Style.Font.Bold = False
        Me.TextBox68.Style.Font.Name = "AngsanaUPC"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox68.StyleName = "Data"
        Me.TextBox68.Value = "เป็นเงิน"
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = True
        Me.TextBox67.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox67.Format = "{0:N2}"
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.57R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Name = "AngsanaUPC"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.StyleName = "Data"
        Me.TextBox67.Value = "= First(Fields.Prd_Price)"
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = True
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.57R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Name = "AngsanaUPC"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.StyleName = "Data"
        Me.TextBox66.Value = "บาท"
        '
        'Txt_Prd_Price_Lead_Thai2
        '
        Me.Txt_Prd_Price_Lead_Thai2.CanGrow = True
        Me.Txt_Prd_Price_Lead_Thai2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.47R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.Txt_Prd_Price_Lead_Thai2.Name = "Txt_Prd_Price_Lead_Thai2"
        Me.Txt_Prd_Price_Lead_Thai2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.992R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Prd_Price_Lead_Thai2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Prd_Price_Lead_Thai2.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price_Lead_Thai2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price_Lead_Thai2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Prd_Price_Lead_Thai2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Prd_Price_Lead_Thai2.StyleName = "Data"
        Me.Txt_Prd_Price_Lead_Thai2.Value = ""
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(7.0R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox64.Style.Font.Bold = False
        Me.TextBox64.Style.Font.Name = "AngsanaUPC"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox64.StyleName = "Data"
        Me.TextBox64.Value = resources.GetString("TextBox64.Value")
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = True
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.987R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox63.Style.Font.Bold = False
        Me.TextBox63.Style.Font.Name = "AngsanaUPC"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox63.StyleName = "Data"
        Me.TextBox63.Value = "ข้าพเจ้าจะมาซื้อคืนภายในวันที่"
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = True
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.158R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.143R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Name = "AngsanaUPC"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.StyleName = "Data"
        Me.TextBox62.Value = "= First(Fields.Day_END)"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = True
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.301R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.298R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox61.Style.Font.Bold = False
        Me.TextBox61.Style.Font.Name = "AngsanaUPC"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.StyleName = "Data"
        Me.TextBox61.Value = "พร้อมค่าบริการ"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox60.Format = "{0:N2}"
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.601R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.151R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Name = "AngsanaUPC"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.StyleName = "Data"
        Me.TextBox60.Value = "= First(Fields.Prd_Price_Next)"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.38R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox59.Style.Font.Bold = False
        Me.TextBox59.Style.Font.Name = "AngsanaUPC"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "รวมแล้วเป็นเงิน"
        '
        'Txt_Total_Price_dok2
        '
        Me.Txt_Total_Price_dok2.CanGrow = True
        Me.Txt_Total_Price_dok2.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Price_dok2.Format = "{0:N2}"
        Me.Txt_Total_Price_dok2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.538R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.Txt_Total_Price_dok2.Name = "Txt_Total_Price_dok2"
        Me.Txt_Total_Price_dok2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.913R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Total_Price_dok2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Total_Price_dok2.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Total_Price_dok2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Total_Price_dok2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Total_Price_dok2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Price_dok2.StyleName = "Data"
        Me.Txt_Total_Price_dok2.Value = ""
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.451R), Telerik.Reporting.Drawing.Unit.Cm(6.601R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Name = "AngsanaUPC"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "บาท"
        '
        'Txt_Prd_Price_Lead_Thai2_2
        '
        Me.Txt_Prd_Price_Lead_Thai2_2.CanGrow = True
        Me.Txt_Prd_Price_Lead_Thai2_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.652R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.Txt_Prd_Price_Lead_Thai2_2.Name = "Txt_Prd_Price_Lead_Thai2_2"
        Me.Txt_Prd_Price_Lead_Thai2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.81R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Prd_Price_Lead_Thai2_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Prd_Price_Lead_Thai2_2.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price_Lead_Thai2_2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price_Lead_Thai2_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.Txt_Prd_Price_Lead_Thai2_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Prd_Price_Lead_Thai2_2.StyleName = "Data"
        Me.Txt_Prd_Price_Lead_Thai2_2.Value = "Txt_Prd_Price_Lead"
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = True
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.571R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.795R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Name = "AngsanaUPC"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.StyleName = "Data"
        Me.TextBox53.Value = "ยี่ห้อ"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.366R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.43R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Name = "AngsanaUPC"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.StyleName = "Data"
        Me.TextBox52.Value = "= First(Fields.Prd_Bran)"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.6R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.861R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Name = "AngsanaUPC"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= First(Fields.Prd_Name)"
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.799R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox44.Style.Font.Bold = False
        Me.TextBox44.Style.Font.Name = "AngsanaUPC"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.StyleName = "Data"
        Me.TextBox44.Value = "รุ่น"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.752R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.709R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox43.Style.Font.Bold = False
        Me.TextBox43.Style.Font.Name = "AngsanaUPC"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.StyleName = "Data"
        Me.TextBox43.Value = "บาท"
        '
        'TextBox104
        '
        Me.TextBox104.CanGrow = True
        Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.021R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox104.Style.Font.Bold = False
        Me.TextBox104.Style.Font.Name = "AngsanaUPC"
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox104.StyleName = "Data"
        Me.TextBox104.Value = "ผู้ขายฝาก"
        '
        'TextBox103
        '
        Me.TextBox103.CanGrow = True
        Me.TextBox103.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox103.Format = "{0:N2}"
        Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.101R), Telerik.Reporting.Drawing.Unit.Cm(9.922R))
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.979R), Telerik.Reporting.Drawing.Unit.Cm(0.278R))
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Name = "AngsanaUPC"
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.StyleName = "Data"
        Me.TextBox103.Value = "= ""( ""+First(Fields.Cus_Name_Last)+"" )"""
        '
        'TextBox102
        '
        Me.TextBox102.CanGrow = True
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.237R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.121R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox102.Style.Font.Bold = False
        Me.TextBox102.Style.Font.Name = "AngsanaUPC"
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox102.StyleName = "Data"
        Me.TextBox102.Value = "ลงชื่อ"
        '
        'TextBox101
        '
        Me.TextBox101.CanGrow = True
        Me.TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.358R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.663R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox101.Style.Font.Bold = False
        Me.TextBox101.Style.Font.Name = "AngsanaUPC"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.StyleName = "Data"
        Me.TextBox101.Value = ""
        '
        'TextBox100
        '
        Me.TextBox100.CanGrow = True
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.23R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.07R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox100.Style.Font.Bold = False
        Me.TextBox100.Style.Font.Name = "AngsanaUPC"
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox100.StyleName = "Data"
        Me.TextBox100.Value = "ลงชื่อ"
        '
        'TextBox99
        '
        Me.TextBox99.CanGrow = True
        Me.TextBox99.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox99.Format = "{0:N2}"
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.23R), Telerik.Reporting.Drawing.Unit.Cm(9.922R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.248R), Telerik.Reporting.Drawing.Unit.Cm(0.278R))
        Me.TextBox99.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Color = System.Drawing.Color.Navy
        Me.TextBox99.Style.Font.Name = "AngsanaUPC"
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.StyleName = "Data"
        Me.TextBox99.Value = "= ""( ""+First(Fields.EM_Name)+"" )"""
        '
        'TextBox98
        '
        Me.TextBox98.CanGrow = True
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.501R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.93R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox98.Style.Font.Bold = False
        Me.TextBox98.Style.Font.Name = "AngsanaUPC"
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox98.StyleName = "Data"
        Me.TextBox98.Value = "ผู้รับซื้อฝาก"
        '
        'TextBox97
        '
        Me.TextBox97.CanGrow = True
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.301R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.422R))
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox97.Style.Font.Bold = False
        Me.TextBox97.Style.Font.Name = "AngsanaUPC"
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.StyleName = "Data"
        Me.TextBox97.Value = ""
        '
        'TextBox110
        '
        Me.TextBox110.CanGrow = True
        Me.TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(7.7R))
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox110.Style.Font.Bold = False
        Me.TextBox110.Style.Font.Name = "AngsanaUPC"
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox110.StyleName = "Data"
        Me.TextBox110.Value = "1. หากพ้นกำหนดวันซื้อคืนข้างต้นถือว่าผู้ขายสละสิทธิ์  สินค้าถือเป็นกรรมสิทธิ์ของทา"& _
    "งร้านโดยชอบธรรม และไม่ต้องบอกกล่าวให้ผู้ฝากขายรับทราบ"
        '
        'TextBox109
        '
        Me.TextBox109.CanGrow = True
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.157R), Telerik.Reporting.Drawing.Unit.Cm(8.1R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox109.Style.Font.Bold = False
        Me.TextBox109.Style.Font.Name = "AngsanaUPC"
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox109.StyleName = "Data"
        Me.TextBox109.Value = resources.GetString("TextBox109.Value")
        '
        'TextBox108
        '
        Me.TextBox108.CanGrow = True
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.157R), Telerik.Reporting.Drawing.Unit.Cm(8.501R))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox108.Style.Font.Bold = False
        Me.TextBox108.Style.Font.Name = "AngsanaUPC"
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox108.StyleName = "Data"
        Me.TextBox108.Value = "3. ผู้ขายฝากต้องนำบัตรประจำตัวประชาชนหรือสำเนามาซื้อสินค้าที่ขายฝากใว้คืนด้วยทุก"& _
    "ครั้ง"
        '
        'TextBox112
        '
        Me.TextBox112.CanGrow = True
        Me.TextBox112.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.157R), Telerik.Reporting.Drawing.Unit.Cm(8.901R))
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox112.Style.Font.Bold = False
        Me.TextBox112.Style.Font.Name = "AngsanaUPC"
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox112.StyleName = "Data"
        Me.TextBox112.Value = "หมายเหตุ      กรณีสินค้าสูญหายหรือสูญเสีย ซึ่งพิสุจน์ได้ว่าถูกโจรกรรมหรือเนื่อง"& _
    "จากภัยธรรมชาติ  ทางร้านไม่ต้องชดใช้หรือรับผิดชอบใดๆทั้งสิน"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(7.4R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.303R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "AngsanaUPC"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "           เงื่อนไขการบริการ"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox65.Style.Font.Bold = False
        Me.TextBox65.Style.Font.Name = "AngsanaUPC"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox65.StyleName = "Data"
        Me.TextBox65.Value = "โทรศัพท์ :"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.157R), Telerik.Reporting.Drawing.Unit.Cm(2.898R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Name = "AngsanaUPC"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.TextBox56.StyleName = "Data"
        Me.TextBox56.Value = "เลขที่บัญชี :"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'Report_print_agreement_A4_cut
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report1_Ful2"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Bold = True
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        styleRule3.Style.Color = System.Drawing.Color.Black
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule5.Style.Font.Name = "Tahoma"
        styleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4, styleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(29.2R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
