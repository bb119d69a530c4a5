' Lays out an A4 sales receipt as a Telerik report: shop and bill details at the top, a boxed item
' table, a totals row and three signature boxes at the foot. The constructor calls
' InitializeComponent, which builds every section and box between BeginInit and EndInit. It then
' binds them to SqlDataSource1 and nests the all-rows labelsGroup around sA_IDGroup. Detail rows
' and per-bill totals read column values through Fields.* expressions. Style rules for Title,
' Caption, Data and PageInfo give defaults, though most boxes set their own font and size.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Bound to SqlDataSource1, with rows grouped by Fields.SA_ID, so each bill's caption row, item
''' rows and totals stay together.
''' </summary>
Public Class Print_RECIEPET_LAO
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Every Friend field stays Nothing until InitializeComponent assigns it, so the report cannot
    ''' be rendered without this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Required method for telerik Reporting designer support -
    ''' do not change the following procedure contents inside the source code editor
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")>
    Private Sub InitializeComponent()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Print_RECIEPET_LAO))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.sA_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.sA_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_SaleCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bil1 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_phone = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Txt_Money = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Font.Name = "Phetsarath OT"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.Font.Name = "Phetsarath OT"
        '
        'sA_IDGroupFooterSection
        '
        Me.sA_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.732R)
        Me.sA_IDGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10})
        Me.sA_IDGroupFooterSection.Name = "sA_IDGroupFooterSection"
        Me.sA_IDGroupFooterSection.Style.Font.Name = "Phetsarath OT"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "ລວມ :"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox7.Format = "{0:N0}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox7.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox7.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= SUM(Fields.Prd_Qty)"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.76R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox8.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox8.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= SUM(Fields.Total_Prd_SaleNex)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.1R), Telerik.Reporting.Drawing.Unit.Cm(0.732R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox10.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = ""
        '
        'sA_IDGroupHeaderSection
        '
        Me.sA_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.77R)
        Me.sA_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_NameCaptionTextBox, Me.prd_SaleCaptionTextBox, Me.TextBox4, Me.prd_QtyCaptionTextBox, Me.TextBox3, Me.TextBox36})
        Me.sA_IDGroupHeaderSection.Name = "sA_IDGroupHeaderSection"
        Me.sA_IDGroupHeaderSection.Style.Font.Name = "Phetsarath OT"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.prd_NameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_NameCaptionTextBox.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.prd_NameCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_NameCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_NameCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_NameCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_NameCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.prd_NameCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_NameCaptionTextBox.Style.Font.Bold = True
        Me.prd_NameCaptionTextBox.Style.Font.Name = "Microsoft Sans Serif"
        Me.prd_NameCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "ລາຍການ"
        '
        'prd_SaleCaptionTextBox
        '
        Me.prd_SaleCaptionTextBox.CanGrow = True
        Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.45R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
        Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.55R), Telerik.Reporting.Drawing.Unit.Cm(0.77R))
        Me.prd_SaleCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_SaleCaptionTextBox.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.prd_SaleCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_SaleCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_SaleCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_SaleCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_SaleCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.prd_SaleCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_SaleCaptionTextBox.Style.Font.Bold = True
        Me.prd_SaleCaptionTextBox.Style.Font.Name = "Microsoft Sans Serif"
        Me.prd_SaleCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleCaptionTextBox.StyleName = "Caption"
        Me.prd_SaleCaptionTextBox.Value = "ລາຄາ"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.76R), Telerik.Reporting.Drawing.Unit.Cm(0.77R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "ລວມລາຄາ"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.15R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.prd_QtyCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_QtyCaptionTextBox.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.prd_QtyCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_QtyCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_QtyCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_QtyCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_QtyCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.prd_QtyCaptionTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_QtyCaptionTextBox.Style.Font.Bold = True
        Me.prd_QtyCaptionTextBox.Style.Font.Name = "Microsoft Sans Serif"
        Me.prd_QtyCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "ຈຳນວນ"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.88R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox3.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "ບາໂຄດ"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0.768R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox36.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "ລ/ດ"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-server.example\SQLEXPRESS;Initial Catalog=Database_POS;Integrated S" &
    "ecurity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.488R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TextBox33, Me.TextBox1, Me.TextBox24})
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.Style.Font.Name = "Phetsarath OT"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.996R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.TextBox34.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox33.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.388R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox1.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "=PageNumber"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox24.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "ຫນ້າ"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageFooter.Name = "pageFooter"
        Me.pageFooter.Style.Font.Name = "Phetsarath OT"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.412R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.TextBox46, Me.Txt_Title_Bil1, Me.Txt_Shop_phone, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.TextBox32, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox2, Me.TextBox13, Me.PictureBox1})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.Font.Name = "Phetsarath OT"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.65R), Telerik.Reporting.Drawing.Unit.Cm(2.812R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.11R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox47.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox47.StyleName = "Caption"
        Me.TextBox47.Value = "= Fields.FirstName + "" ""+ Fields.LastName"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(2.812R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.StyleName = "Caption"
        Me.TextBox46.Value = "ຂາຍໂດຍ :"
        '
        'Txt_Title_Bil1
        '
        Me.Txt_Title_Bil1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Title_Bil1.Name = "Txt_Title_Bil1"
        Me.Txt_Title_Bil1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.812R))
        Me.Txt_Title_Bil1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Txt_Title_Bil1.Style.Font.Name = "Microsoft Sans Serif"
        Me.Txt_Title_Bil1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18R)
        Me.Txt_Title_Bil1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bil1.StyleName = "Title"
        Me.Txt_Title_Bil1.Value = "ໃບບິນຮ້ບເງິນ"
        '
        'Txt_Shop_phone
        '
        Me.Txt_Shop_phone.CanGrow = True
        Me.Txt_Shop_phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(2.192R))
        Me.Txt_Shop_phone.Name = "Txt_Shop_phone"
        Me.Txt_Shop_phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Shop_phone.Style.Font.Name = "Microsoft Sans Serif"
        Me.Txt_Shop_phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.Txt_Shop_phone.StyleName = "Caption"
        Me.Txt_Shop_phone.Value = "= ""Tel : ""+Fields.Shop_Phone+"" Email : ""+ Fields.Shop_Email"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.992R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Microsoft Sans Serif"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.Txt_Shop_Name.StyleName = "Caption"
        Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.592R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Shop_Add.Style.Font.Name = "Microsoft Sans Serif"
        Me.Txt_Shop_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.Txt_Shop_Add.StyleName = "Caption"
        Me.Txt_Shop_Add.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.65R), Telerik.Reporting.Drawing.Unit.Cm(2.212R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.11R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox32.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.65R), Telerik.Reporting.Drawing.Unit.Cm(1.012R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.11R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "= Fields.SA_ID"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(1.612R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "ວັນທີ :"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.992R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.62R))
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "ເລກບິນ :"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox41.Format = "{0:dd/MM/yyyy}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.65R), Telerik.Reporting.Drawing.Unit.Cm(1.612R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.StyleName = "Caption"
        Me.TextBox41.Value = "= Fields.FT_Date"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(2.212R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "ລູກຄ້າ :"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(1.612R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.36R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox13.StyleName = "Caption"
        Me.TextBox13.Value = "= Fields.Time_Date"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(0.512R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.924R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(2.079R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox12, Me.Txt_Money})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.Font.Name = "Phetsarath OT"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(1.279R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "ຜູ້ຮັບເຄື່ອງ"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.461R), Telerik.Reporting.Drawing.Unit.Cm(1.279R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "ຜູ້ສົ່ງເຄື່ອງ"
        '
        'Txt_Money
        '
        Me.Txt_Money.CanGrow = True
        Me.Txt_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(1.279R))
        Me.Txt_Money.Name = "Txt_Money"
        Me.Txt_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.Txt_Money.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.Txt_Money.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Money.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Money.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Money.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.Txt_Money.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.Txt_Money.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.Txt_Money.Style.Font.Bold = True
        Me.Txt_Money.Style.Font.Name = "Microsoft Sans Serif"
        Me.Txt_Money.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.Txt_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Money.StyleName = "Caption"
        Me.Txt_Money.Value = "ຜູ້ຮິບເງຶນ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox22, Me.TextBox19, Me.TextBox18, Me.TextBox15, Me.TextBox14, Me.prd_IDDataTextBox, Me.TextBox5})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Phetsarath OT"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.913R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox22.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox22.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox22.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox22.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox22.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "=RowNumber()"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.76R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox19.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox19.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox19.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox19.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox19.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.Total_Prd_SaleNex"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.45R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox18.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox18.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox18.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox18.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.Prd_Sale"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox15.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox15.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox15.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox15.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= Fields.Prd_Qty"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox14.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox14.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.Prd_Name"
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.92R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.88R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.prd_IDDataTextBox.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.prd_IDDataTextBox.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.prd_IDDataTextBox.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.prd_IDDataTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.prd_IDDataTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.prd_IDDataTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_IDDataTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_IDDataTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.prd_IDDataTextBox.Style.Font.Name = "Microsoft Sans Serif"
        Me.prd_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.prd_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox5.Format = "{0}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox5.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox5.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.Prd_Unit"
        '
        'Print_RECIEPET_LAO
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.sA_IDGroupFooterSection
        Group2.GroupHeader = Me.sA_IDGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SA_ID"))
        Group2.Name = "sA_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.sA_IDGroupHeaderSection, Me.sA_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_RECIEPET_LAO"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.894R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Its query text is read from the resource key "SqlDataSource1.SelectCommand". Every Fields.*
    ''' name used in the boxes must match a column that query returns.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' labelsGroup has no grouping expression, so it holds all rows as one group. Its header
    ''' repeats on every page, and its footer is hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Caption columns line up with the detail columns, e.g. both at 17 cm and 2.76 cm wide.
    ''' </summary>
    Friend WithEvents sA_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Totals here are per SA_ID group, not per report: quantity is summed with format N0 and line
    ''' totals with N2.
    ''' </summary>
    Friend WithEvents sA_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Shows a caption, PageNumber, a slash and PageCount, packed between 17.4 and 19.76 cm.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Holds three 5.1 cm signature boxes at 1.7, 8.461 and 14.5 cm, printed once after all rows.
    ''' </summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' One 0.6 cm row per item. Columns start at 0, 0.92, 3.8, 11.3, 12.6, 14.45 and 17 cm, and the
    ''' last ends at 19.76 cm, inside the 19.894 cm report width.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bil1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Formats FT_Date as dd/MM/yyyy under the en culture; TextBox13 beside it shows Time_Date with
    ''' a plain {0} format.
    ''' </summary>
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Format N2 under the en culture turns 12500 into 12,500.00. TextBox8 sums this same field in
    ''' the same 17 cm column.
    ''' </summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox9 (12.6 to 17 cm) and TextBox10 (0 to 10.1 cm) hold no text; they carry the totals
    ''' row's borders across the columns that have no sum.
    ''' </summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Money As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Fields.Pic and scaled proportionally within 2.924 × 2.3 cm.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
End Class
