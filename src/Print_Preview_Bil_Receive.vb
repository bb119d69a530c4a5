' Builds a Telerik report that lays out one receipt twice on a page, filling every data item from
' columns of SqlDataSource1, which is set as the report's DataSource. The constructor runs
' InitializeComponent, which creates all items, then sets their position, font and value, adds
' them to their sections and finishes with page settings, all between BeginInit and EndInit.
' Values starting with "=" are expressions evaluated at render time, and the others print as fixed
' text. The detail section holds no items, so nearly all output comes from the report header.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' A4 portrait purchase receipt. The 17 cm report width equals A4's 21 cm less the 20 mm left and
''' right margins, so every item must end by 17 cm.
''' </summary>
Public Class Print_Preview_Bil_Receive
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Kept near zero height so everything fits on one sheet: 0.4 + 21.5 + 0.132 + 0.168 = 22.2 cm,
    ''' against 28.7 cm of usable A4 height after the 5 mm top and bottom margins.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Has no items, so it only adds 0.168 cm of blank space.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Holds TextBox39 and TextBox37, the print label and print time, at the top of the page.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the print time from NOW(), not the bill date. The "s" format gives the sortable
    ''' yyyy-MM-ddTHH:mm:ss pattern.
    ''' </summary>
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Both receipts sit in this one 21.5 cm section. The original starts at 0 cm and the copy
    ''' repeats it 12.3 cm lower, for example the barcode at 2.441 and 14.741 cm. Any layout change
    ''' to one half must be mirrored in the other.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Txt_Title_Bill As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Joins Cus_Address and Cus_Address2 with one space between them.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Joins Prd_Type, Prd_Bran and Prd_Name with single spaces, across a 14.443 cm box that ends
    ''' at 16.6 cm.
    ''' </summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Uses the "en" culture, so 12500 prints as 12,500.00 whatever the machine locale.
    ''' </summary>
    Friend WithEvents Txt_Prd_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Sing_Cus As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Draws the image from Fields.Pic centred in a 2.9 by 2.4 cm box at the top left of the
    ''' original half.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Bil_id As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This marker text is the part that tells the halves apart, because TextBox28 holds different
    ''' text at the same spot 12.3 cm lower.
    ''' </summary>
    Friend WithEvents Txt_No As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Formats Date_BilTH with "f" under the invariant culture, so the output does not follow the
    ''' machine locale.
    ''' </summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Encodes Bil_R_ID as Code 128, while the printed bill number shows Bil_R_ID2, so the two need
    ''' not match.
    ''' </summary>
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Wraps the customer name in "( " and " )" beneath the seller signature line. It runs from 0.3
    ''' cm over a width of 5.9 cm, while the copy's TextBox18 runs from 0.6 cm over 5.6 cm, so both
    ''' end at 6.2 cm.
    ''' </summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A fixed resource image at 10.5 cm, in the gap between the original's signature lines and the
    ''' copy's title.
    ''' </summary>
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The select text is kept in the resource file, and every Fields name used here must be a
    ''' column it returns. The connection string names an application setting.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts at 11.998 cm with a width of 1.918 cm, unlike TextBox14 at 12.282 cm with a width of
    ''' 1.634 cm, but both end at 13.916 cm.
    ''' </summary>
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Has its own encoder, Code128Encoder2, rather than sharing the one used by Txt_Barcode128.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox55 and TextBox54 repeat the page header's print stamp at 11.717 cm, just above the
    ''' copy's title at 12.3 cm.
    ''' </summary>
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox58 and TextBox57 sit at 0.085 cm, not at 0 cm like their labels in the original half.
    ''' </summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox59 shows Shop_Tax_ID at 2.006 cm, directly under the shop phone line, which ends at
    ''' 1.641 + 0.365 = 2.006 cm. TextBox60 shows the same field 12.3 cm lower, at 14.306 cm.
    ''' </summary>
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every item, binding and page setting comes from InitializeComponent, so a new instance is
    ''' fully set up as soon as the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Report Designer.
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Bil_Receive))
        Dim Code128Encoder2 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Title_Bill = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Txt_Sing_Cus = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Txt_Bil_id = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_No = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.132R)
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(0.168R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(0.4R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.TextBox37})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New PointU(Unit.Cm(13.212R), Unit.Cm(0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New SizeU(Unit.Cm(0.705R), Unit.Cm(0.299R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Gray
        Me.TextBox39.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "พิมพ์"
        '
        'TextBox37
        '
        Me.TextBox37.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox37.Format = "{0:s}"
        Me.TextBox37.Location = New PointU(Unit.Cm(14.0R), Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Cm(2.952R), Unit.Cm(0.299R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Gray
        Me.TextBox37.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox37.StyleName = "PageInfo"
        Me.TextBox37.Value = "=NOW()"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Unit.Cm(21.5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title_Bill, Me.TextBox25, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox11, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.TextBox12, Me.Txt_Prd_Price, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.Txt_Sing_Cus, Me.PictureBox1, Me.TextBox1, Me.Txt_Bil_id, Me.Txt_Shop_Phone, Me.Txt_Shop_Add, Me.Txt_Shop_Name, Me.Txt_No, Me.TextBox14, Me.TextBox15, Me.Txt_Barcode128, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox26, Me.PictureBox3, Me.TextBox3, Me.TextBox2, Me.TextBox53, Me.TextBox52, Me.TextBox51, Me.TextBox50, Me.TextBox49, Me.TextBox48, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.TextBox44, Me.TextBox43, Me.TextBox42, Me.TextBox41, Me.TextBox40, Me.TextBox38, Me.PictureBox2, Me.TextBox36, Me.TextBox35, Me.TextBox34, Me.TextBox30, Me.TextBox29, Me.TextBox28, Me.TextBox27, Me.TextBox21, Me.Barcode1, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox55, Me.TextBox54, Me.TextBox56, Me.TextBox58, Me.TextBox57, Me.TextBox59, Me.TextBox60})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Txt_Title_Bill
        '
        Me.Txt_Title_Bill.Location = New PointU(Unit.Cm(2.905R), Unit.Cm(0R))
        Me.Txt_Title_Bill.Name = "Txt_Title_Bill"
        Me.Txt_Title_Bill.Size = New SizeU(Unit.Cm(9.048R), Unit.Cm(0.941R))
        Me.Txt_Title_Bill.Style.Font.Bold = True
        Me.Txt_Title_Bill.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Title_Bill.Style.Font.Size = Unit.Point(25.0R)
        Me.Txt_Title_Bill.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Title_Bill.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Title_Bill.StyleName = "Title"
        Me.Txt_Title_Bill.Value = "ใบรับซื้อ"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.441R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(2.941R), Unit.Cm(0.5R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "AngsanaUPC"
        Me.TextBox25.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "ข้อมูลผู้ขาย"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.941R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "AngsanaUPC"
        Me.TextBox4.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "ชื่อ :"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New PointU(Unit.Cm(0R), Unit.Cm(3.441R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "AngsanaUPC"
        Me.TextBox5.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "ที่อยู่ :"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New PointU(Unit.Cm(0R), Unit.Cm(3.943R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(1.858R), Unit.Cm(0.498R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "AngsanaUPC"
        Me.TextBox6.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "โทรศัพท์ :"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New PointU(Unit.Cm(1.164R), Unit.Cm(2.941R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(9.336R), Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "AngsanaUPC"
        Me.TextBox7.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New PointU(Unit.Cm(1.164R), Unit.Cm(3.443R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(13.44R), Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Name = "AngsanaUPC"
        Me.TextBox8.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New PointU(Unit.Cm(1.858R), Unit.Cm(3.943R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(Unit.Cm(8.642R), Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Name = "AngsanaUPC"
        Me.TextBox11.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= Fields.Cus_Phone"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New PointU(Unit.Cm(0R), Unit.Cm(4.741R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(4.059R), Unit.Cm(0.5R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "AngsanaUPC"
        Me.TextBox9.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "ข้อมูลสินค้า"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New PointU(Unit.Cm(0R), Unit.Cm(5.241R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(2.157R), Unit.Cm(0.5R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "AngsanaUPC"
        Me.TextBox10.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "ชื่อสินค้า :"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New PointU(Unit.Cm(2.157R), Unit.Cm(5.243R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(14.443R), Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "AngsanaUPC"
        Me.TextBox13.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.Prd_Type+"" ""+ Fields.Prd_Bran+"" ""+Fields.Prd_Name"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New PointU(Unit.Cm(0.043R), Unit.Cm(6.244R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(2.359R), Unit.Cm(0.5R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "AngsanaUPC"
        Me.TextBox12.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "มูลค่าสินค้า :"
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.CanGrow = True
        Me.Txt_Prd_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Prd_Price.Format = "{0:N2}"
        Me.Txt_Prd_Price.Location = New PointU(Unit.Cm(2.402R), Unit.Cm(6.244R))
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.Size = New SizeU(Unit.Cm(3.394R), Unit.Cm(0.5R))
        Me.Txt_Prd_Price.Style.BorderStyle.Bottom = BorderType.Solid
        Me.Txt_Prd_Price.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price.Style.Font.Bold = True
        Me.Txt_Prd_Price.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price.Style.Font.Size = Unit.Point(14.0R)
        Me.Txt_Prd_Price.Style.TextAlign = HorizontalAlign.Left
        Me.Txt_Prd_Price.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Prd_Price.StyleName = "Data"
        Me.Txt_Prd_Price.Value = "= Fields.Prd_Price_rcv"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New PointU(Unit.Cm(9.2R), Unit.Cm(8.318R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Cm(5.7R), Unit.Cm(0.482R))
        Me.TextBox31.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Name = "AngsanaUPC"
        Me.TextBox31.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox31.Style.Visible = True
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "= ""( ""+ Fields.EM_Name+"" )"""
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New PointU(Unit.Cm(8.669R), Unit.Cm(7.817R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Name = "AngsanaUPC"
        Me.TextBox32.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox32.Style.Visible = True
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "ลงชื่อ"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New PointU(Unit.Cm(9.835R), Unit.Cm(7.818R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Cm(4.6R), Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Name = "AngsanaUPC"
        Me.TextBox33.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox33.Style.Visible = True
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = ""
        '
        'Txt_Sing_Cus
        '
        Me.Txt_Sing_Cus.CanGrow = True
        Me.Txt_Sing_Cus.Location = New PointU(Unit.Cm(14.533R), Unit.Cm(7.817R))
        Me.Txt_Sing_Cus.Name = "Txt_Sing_Cus"
        Me.Txt_Sing_Cus.Size = New SizeU(Unit.Cm(1.803R), Unit.Cm(0.5R))
        Me.Txt_Sing_Cus.Style.Font.Bold = True
        Me.Txt_Sing_Cus.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Sing_Cus.Style.Font.Size = Unit.Point(14.0R)
        Me.Txt_Sing_Cus.Style.TextAlign = HorizontalAlign.Left
        Me.Txt_Sing_Cus.Style.Visible = True
        Me.Txt_Sing_Cus.StyleName = "Data"
        Me.Txt_Sing_Cus.Value = "ผู้จ่ายเงิน"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New SizeU(Unit.Cm(2.9R), Unit.Cm(2.4R))
        Me.PictureBox1.Sizing = ImageSizeMode.Center
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New PointU(Unit.Cm(12.282R), Unit.Cm(0.8R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(1.634R), Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "เลขที่บิล :"
        '
        'Txt_Bil_id
        '
        Me.Txt_Bil_id.CanGrow = True
        Me.Txt_Bil_id.Location = New PointU(Unit.Cm(14.059R), Unit.Cm(0.8R))
        Me.Txt_Bil_id.Name = "Txt_Bil_id"
        Me.Txt_Bil_id.Size = New SizeU(Unit.Cm(2.84R), Unit.Cm(0.5R))
        Me.Txt_Bil_id.Style.BorderStyle.Bottom = BorderType.Solid
        Me.Txt_Bil_id.Style.Font.Bold = True
        Me.Txt_Bil_id.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Bil_id.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Bil_id.StyleName = "Caption"
        Me.Txt_Bil_id.Value = "= Fields.Bil_R_ID2"
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.CanGrow = True
        Me.Txt_Shop_Phone.Location = New PointU(Unit.Cm(2.9R), Unit.Cm(1.641R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New SizeU(Unit.Cm(9.054R), Unit.Cm(0.365R))
        Me.Txt_Shop_Phone.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Phone.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Shop_Phone.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Shop_Phone.StyleName = "Data"
        Me.Txt_Shop_Phone.Value = "= Fields.Shop_Phone"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New PointU(Unit.Cm(2.9R), Unit.Cm(1.291R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New SizeU(Unit.Cm(9.053R), Unit.Cm(0.35R))
        Me.Txt_Shop_Add.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Add.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Shop_Add.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Shop_Add.StyleName = "Data"
        Me.Txt_Shop_Add.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New PointU(Unit.Cm(2.9R), Unit.Cm(0.941R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New SizeU(Unit.Cm(9.059R), Unit.Cm(0.35R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Shop_Name.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Shop_Name.StyleName = "Data"
        Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
        '
        'Txt_No
        '
        Me.Txt_No.CanGrow = True
        Me.Txt_No.Location = New PointU(Unit.Cm(12.986R), Unit.Cm(0R))
        Me.Txt_No.Name = "Txt_No"
        Me.Txt_No.Size = New SizeU(Unit.Cm(3.914R), Unit.Cm(0.694R))
        Me.Txt_No.Style.Color = System.Drawing.Color.Gray
        Me.Txt_No.Style.Font.Bold = True
        Me.Txt_No.Style.Font.Name = "AngsanaUPC"
        Me.Txt_No.Style.Font.Size = Unit.Point(20.0R)
        Me.Txt_No.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_No.Style.VerticalAlign = VerticalAlign.Top
        Me.Txt_No.StyleName = "Caption"
        Me.Txt_No.Value = "ต้นฉบับ"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New PointU(Unit.Cm(12.282R), Unit.Cm(1.3R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(1.634R), Unit.Cm(0.5R))
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "วันที่ :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox15.Format = "{0:f}"
        Me.TextBox15.Location = New PointU(Unit.Cm(14.059R), Unit.Cm(1.3R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(2.84R), Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "= Fields.Date_BilTH"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Encoder = Code128Encoder1
        Me.Txt_Barcode128.Location = New PointU(Unit.Cm(11.0R), Unit.Cm(2.441R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New SizeU(Unit.Cm(5.899R), Unit.Cm(1.002R))
        Me.Txt_Barcode128.Style.Font.Size = Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = VerticalAlign.Bottom
        Me.Txt_Barcode128.Value = "= Fields.Bil_R_ID"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New PointU(Unit.Cm(5.847R), Unit.Cm(7.818R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(1.803R), Unit.Cm(0.5R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Name = "AngsanaUPC"
        Me.TextBox22.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox22.Style.Visible = True
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "ผู้ขาย"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New PointU(Unit.Cm(1.164R), Unit.Cm(7.818R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(4.6R), Unit.Cm(0.5R))
        Me.TextBox23.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "AngsanaUPC"
        Me.TextBox23.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.Style.Visible = True
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = ""
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New PointU(Unit.Cm(0R), Unit.Cm(7.818R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "AngsanaUPC"
        Me.TextBox24.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox24.Style.Visible = True
        Me.TextBox24.StyleName = "Data"
        Me.TextBox24.Value = "ลงชื่อ"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(8.318R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(5.9R), Unit.Cm(0.482R))
        Me.TextBox26.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Name = "AngsanaUPC"
        Me.TextBox26.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox26.Style.Visible = True
        Me.TextBox26.StyleName = "Data"
        Me.TextBox26.Value = "= ""( ""+Fields.Cus_Name_Last+"" )"""
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New PointU(Unit.Cm(0R), Unit.Cm(10.5R))
        Me.PictureBox3.MimeType = "image/png"
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New SizeU(Unit.Cm(16.9R), Unit.Cm(0.2R))
        Me.PictureBox3.Sizing = ImageSizeMode.Center
        Me.PictureBox3.Value = resources.GetObject("PictureBox3.Value")
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New PointU(Unit.Cm(0.043R), Unit.Cm(5.744R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(2.657R), Unit.Cm(0.5R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "AngsanaUPC"
        Me.TextBox3.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "เลขเครื่อง/IMEI :"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New PointU(Unit.Cm(2.7R), Unit.Cm(5.743R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(7.8R), Unit.Cm(0.5R))
        Me.TextBox2.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Name = "AngsanaUPC"
        Me.TextBox2.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.Prd_IMEI"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New PointU(Unit.Cm(2.905R), Unit.Cm(12.3R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New SizeU(Unit.Cm(9.048R), Unit.Cm(0.941R))
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Name = "AngsanaUPC"
        Me.TextBox53.Style.Font.Size = Unit.Point(25.0R)
        Me.TextBox53.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox53.StyleName = "Title"
        Me.TextBox53.Value = "ใบรับซื้อ"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New PointU(Unit.Cm(0R), Unit.Cm(14.741R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(Unit.Cm(2.941R), Unit.Cm(0.5R))
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Name = "AngsanaUPC"
        Me.TextBox52.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox52.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox52.StyleName = "Data"
        Me.TextBox52.Value = "ข้อมูลผู้ขาย"
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Location = New PointU(Unit.Cm(0R), Unit.Cm(16.243R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New SizeU(Unit.Cm(1.858R), Unit.Cm(0.498R))
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Name = "AngsanaUPC"
        Me.TextBox51.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox51.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox51.StyleName = "Data"
        Me.TextBox51.Value = "โทรศัพท์ :"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Location = New PointU(Unit.Cm(1.164R), Unit.Cm(15.241R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(Unit.Cm(9.336R), Unit.Cm(0.5R))
        Me.TextBox50.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Name = "AngsanaUPC"
        Me.TextBox50.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox50.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox50.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Location = New PointU(Unit.Cm(1.164R), Unit.Cm(15.743R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(Unit.Cm(13.44R), Unit.Cm(0.5R))
        Me.TextBox49.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox49.Style.Color = System.Drawing.Color.Navy
        Me.TextBox49.Style.Font.Name = "AngsanaUPC"
        Me.TextBox49.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New PointU(Unit.Cm(1.858R), Unit.Cm(16.243R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Cm(8.642R), Unit.Cm(0.5R))
        Me.TextBox48.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Navy
        Me.TextBox48.Style.Font.Name = "AngsanaUPC"
        Me.TextBox48.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox48.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "= Fields.Cus_Phone"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New PointU(Unit.Cm(0R), Unit.Cm(17.041R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Cm(4.059R), Unit.Cm(0.5R))
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Name = "AngsanaUPC"
        Me.TextBox47.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox47.StyleName = "Data"
        Me.TextBox47.Value = "ข้อมูลสินค้า"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New PointU(Unit.Cm(0R), Unit.Cm(17.541R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New SizeU(Unit.Cm(2.157R), Unit.Cm(0.5R))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Name = "AngsanaUPC"
        Me.TextBox46.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox46.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox46.StyleName = "Data"
        Me.TextBox46.Value = "ชื่อสินค้า :"
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New PointU(Unit.Cm(2.157R), Unit.Cm(17.543R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New SizeU(Unit.Cm(14.443R), Unit.Cm(0.5R))
        Me.TextBox45.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Name = "AngsanaUPC"
        Me.TextBox45.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox45.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox45.StyleName = "Data"
        Me.TextBox45.Value = "= Fields.Prd_Type+"" ""+ Fields.Prd_Bran+"" ""+Fields.Prd_Name"
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New PointU(Unit.Cm(0.043R), Unit.Cm(18.543R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New SizeU(Unit.Cm(2.359R), Unit.Cm(0.5R))
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Name = "AngsanaUPC"
        Me.TextBox44.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox44.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox44.StyleName = "Data"
        Me.TextBox44.Value = "มูลค่าสินค้า :"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox43.Format = "{0:N2}"
        Me.TextBox43.Location = New PointU(Unit.Cm(2.402R), Unit.Cm(18.543R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New SizeU(Unit.Cm(3.394R), Unit.Cm(0.5R))
        Me.TextBox43.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Name = "AngsanaUPC"
        Me.TextBox43.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox43.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox43.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox43.StyleName = "Data"
        Me.TextBox43.Value = "= Fields.Prd_Price_rcv"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox42.Format = "{0:N2}"
        Me.TextBox42.Location = New PointU(Unit.Cm(9.2R), Unit.Cm(20.618R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New SizeU(Unit.Cm(5.7R), Unit.Cm(0.499R))
        Me.TextBox42.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Name = "AngsanaUPC"
        Me.TextBox42.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox42.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox42.Style.Visible = True
        Me.TextBox42.StyleName = "Data"
        Me.TextBox42.Value = "= ""( ""+ Fields.EM_Name+"" )"""
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New PointU(Unit.Cm(8.669R), Unit.Cm(20.117R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Name = "AngsanaUPC"
        Me.TextBox41.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox41.Style.Visible = True
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "ลงชื่อ"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New PointU(Unit.Cm(9.835R), Unit.Cm(20.118R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New SizeU(Unit.Cm(4.6R), Unit.Cm(0.5R))
        Me.TextBox40.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Name = "AngsanaUPC"
        Me.TextBox40.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox40.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox40.Style.Visible = True
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New PointU(Unit.Cm(14.533R), Unit.Cm(20.117R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New SizeU(Unit.Cm(1.803R), Unit.Cm(0.5R))
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Name = "AngsanaUPC"
        Me.TextBox38.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox38.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox38.Style.Visible = True
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "ผู้จ่ายเงิน"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New PointU(Unit.Cm(0R), Unit.Cm(12.3R))
        Me.PictureBox2.MimeType = ""
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New SizeU(Unit.Cm(2.9R), Unit.Cm(2.4R))
        Me.PictureBox2.Sizing = ImageSizeMode.Center
        Me.PictureBox2.Value = "= Fields.Pic"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New PointU(Unit.Cm(12.282R), Unit.Cm(13.1R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(Unit.Cm(1.634R), Unit.Cm(0.5R))
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "เลขที่บิล :"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New PointU(Unit.Cm(14.059R), Unit.Cm(13.1R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New SizeU(Unit.Cm(2.84R), Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Name = "Tahoma"
        Me.TextBox35.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox35.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox35.StyleName = "Caption"
        Me.TextBox35.Value = "= Fields.Bil_R_ID2"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New PointU(Unit.Cm(2.9R), Unit.Cm(13.941R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Cm(9.054R), Unit.Cm(0.365R))
        Me.TextBox34.Style.Font.Name = "Tahoma"
        Me.TextBox34.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox34.StyleName = "Data"
        Me.TextBox34.Value = "= Fields.Shop_Phone"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New PointU(Unit.Cm(2.9R), Unit.Cm(13.591R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(9.053R), Unit.Cm(0.35R))
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New PointU(Unit.Cm(2.9R), Unit.Cm(13.241R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(9.059R), Unit.Cm(0.35R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "= Fields.Shop_Name"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New PointU(Unit.Cm(12.986R), Unit.Cm(12.3R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(3.914R), Unit.Cm(0.694R))
        Me.TextBox28.Style.Color = System.Drawing.Color.Gray
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Name = "AngsanaUPC"
        Me.TextBox28.Style.Font.Size = Unit.Point(20.0R)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox28.StyleName = "Caption"
        Me.TextBox28.Value = "สำเนา"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New PointU(Unit.Cm(11.998R), Unit.Cm(13.6R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(1.918R), Unit.Cm(0.5R))
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox27.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "วันที่ :"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox21.Format = "{0:f}"
        Me.TextBox21.Location = New PointU(Unit.Cm(14.059R), Unit.Cm(13.6R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(2.84R), Unit.Cm(0.5R))
        Me.TextBox21.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "= Fields.Date_BilTH"
        '
        'Barcode1
        '
        Me.Barcode1.Encoder = Code128Encoder2
        Me.Barcode1.Location = New PointU(Unit.Cm(11.0R), Unit.Cm(14.741R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New SizeU(Unit.Cm(5.899R), Unit.Cm(1.002R))
        Me.Barcode1.Style.Font.Size = Unit.Point(6.0R)
        Me.Barcode1.Style.TextAlign = HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = VerticalAlign.Bottom
        Me.Barcode1.Value = "= Fields.Bil_R_ID"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New PointU(Unit.Cm(5.847R), Unit.Cm(20.118R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(1.803R), Unit.Cm(0.5R))
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Name = "AngsanaUPC"
        Me.TextBox20.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox20.Style.Visible = True
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "ผู้ขาย"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New PointU(Unit.Cm(1.164R), Unit.Cm(20.118R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(4.6R), Unit.Cm(0.5R))
        Me.TextBox19.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Name = "AngsanaUPC"
        Me.TextBox19.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.Visible = True
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New PointU(Unit.Cm(0.6R), Unit.Cm(20.618R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(5.6R), Unit.Cm(0.499R))
        Me.TextBox18.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Name = "AngsanaUPC"
        Me.TextBox18.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.Style.Visible = True
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= ""( ""+Fields.Cus_Name_Last+"" )"""
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New PointU(Unit.Cm(0.043R), Unit.Cm(18.043R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(2.657R), Unit.Cm(0.5R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Name = "AngsanaUPC"
        Me.TextBox17.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "เลขเครื่อง/IMEI :"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New PointU(Unit.Cm(2.7R), Unit.Cm(18.042R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(7.8R), Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Name = "AngsanaUPC"
        Me.TextBox16.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= Fields.Prd_IMEI"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New PointU(Unit.Cm(13.159R), Unit.Cm(11.717R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New SizeU(Unit.Cm(0.705R), Unit.Cm(0.299R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Gray
        Me.TextBox55.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "พิมพ์"
        '
        'TextBox54
        '
        Me.TextBox54.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox54.Format = "{0:s}"
        Me.TextBox54.Location = New PointU(Unit.Cm(13.947R), Unit.Cm(11.717R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New SizeU(Unit.Cm(2.952R), Unit.Cm(0.299R))
        Me.TextBox54.Style.Color = System.Drawing.Color.Gray
        Me.TextBox54.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox54.StyleName = "PageInfo"
        Me.TextBox54.Value = "=NOW()"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New PointU(Unit.Cm(0.085R), Unit.Cm(20.117R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Name = "AngsanaUPC"
        Me.TextBox56.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox56.Style.Visible = True
        Me.TextBox56.StyleName = "Data"
        Me.TextBox56.Value = "ลงชื่อ"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New PointU(Unit.Cm(0.085R), Unit.Cm(15.243R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Name = "AngsanaUPC"
        Me.TextBox58.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox58.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox58.StyleName = "Data"
        Me.TextBox58.Value = "ชื่อ :"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Location = New PointU(Unit.Cm(0.085R), Unit.Cm(15.743R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Name = "AngsanaUPC"
        Me.TextBox57.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox57.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox57.StyleName = "Data"
        Me.TextBox57.Value = "ที่อยู่ :"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New PointU(Unit.Cm(2.922R), Unit.Cm(2.006R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(Unit.Cm(9.037R), Unit.Cm(0.365R))
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox59.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "= Fields.Shop_Tax_ID"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Location = New PointU(Unit.Cm(2.922R), Unit.Cm(14.306R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New SizeU(Unit.Cm(9.037R), Unit.Cm(0.365R))
        Me.TextBox60.Style.Font.Name = "Tahoma"
        Me.TextBox60.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox60.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox60.StyleName = "Data"
        Me.TextBox60.Value = "= Fields.Shop_Tax_ID"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseJumnum"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'Print_Preview_Bil_Receive
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Print_Preview_Bil_Receive"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(20.0R), Unit.Mm(20.0R), Unit.Mm(5.0R), Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Unit.Cm(17.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
