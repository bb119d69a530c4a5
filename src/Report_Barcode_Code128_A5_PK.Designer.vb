Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Globalization

Partial Class Report_Barcode_Code128_A5_PK
    Inherits Telerik.Reporting.Report

    '''<summary>
    ''' Required method for telerik Reporting designer support
    ''' - do not use code editor to modify
    '''</summary>
    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Price_Sale4 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท4 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Barcode3 = New Telerik.Reporting.Barcode()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา2 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท2 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale2 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา3 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท3 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale3 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.Txt_บาท = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-db.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated Sec" &
    "urity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        PK_ID, PK_Name, PK_Total_Sale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Package"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(15.000000953674316R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_Sale4, Me.Txt_บาท4, Me.Txt_ราคา4, Me.TextBox1, Me.Barcode3, Me.Barcode1, Me.TextBox3, Me.Barcode2, Me.TextBox6, Me.Txt_ราคา2, Me.Txt_บาท2, Me.Txt_Price_Sale2, Me.Txt_ราคา3, Me.Txt_บาท3, Me.Txt_Price_Sale3, Me.Txt_Prd_Name, Me.Txt_Price_Sale, Me.Txt_Barcode128, Me.Txt_บาท, Me.Txt_ราคา})
        Me.detail.Name = "detail"
        '
        'Txt_Price_Sale4
        '
        Me.Txt_Price_Sale4.CanGrow = false
        Me.Txt_Price_Sale4.CanShrink = false
        Me.Txt_Price_Sale4.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale4.Format = "{0:N2}"
        Me.Txt_Price_Sale4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.928964614868164R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_Price_Sale4.Name = "Txt_Price_Sale4"
        Me.Txt_Price_Sale4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2942805290222168R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Price_Sale4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale4.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_บาท4
        '
        Me.Txt_บาท4.CanGrow = false
        Me.Txt_บาท4.CanShrink = false
        Me.Txt_บาท4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.223444938659668R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_บาท4.Name = "Txt_บาท4"
        Me.Txt_บาท4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3763541579246521R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท4.Value = "บาท"
        '
        'Txt_ราคา4
        '
        Me.Txt_ราคา4.CanGrow = false
        Me.Txt_ราคา4.CanShrink = false
        Me.Txt_ราคา4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.426257133483887R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_ราคา4.Name = "Txt_ราคา4"
        Me.Txt_ราคา4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ราคา4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา4.Value = "ราคา"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = false
        Me.TextBox1.CanShrink = false
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox1.Value = "= Fields.PK_Name"
        '
        'Barcode3
        '
        Me.Barcode3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(0.30675008893013R))
        Me.Barcode3.Name = "Barcode3"
        Me.Barcode3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Barcode3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Barcode3.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode3.Value = "= Fields.PK_ID"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.409381866455078R), Telerik.Reporting.Drawing.Unit.Cm(0.30675008893013R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2003026008605957R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode1.Value = "= Fields.PK_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = false
        Me.TextBox3.CanShrink = false
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.409381866455078R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2003021240234375R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox3.Value = "= Fields.PK_Name"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.404589653015137R), Telerik.Reporting.Drawing.Unit.Cm(0.30675008893013R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2002012729644775R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Barcode2.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode2.Value = "= Fields.PK_ID"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = false
        Me.TextBox6.CanShrink = false
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.404589653015137R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200200080871582R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox6.Value = "= Fields.PK_Name"
        '
        'Txt_ราคา2
        '
        Me.Txt_ราคา2.CanGrow = false
        Me.Txt_ราคา2.CanShrink = false
        Me.Txt_ราคา2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.426257133483887R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_ราคา2.Name = "Txt_ราคา2"
        Me.Txt_ราคา2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ราคา2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา2.Value = "ราคา"
        '
        'Txt_บาท2
        '
        Me.Txt_บาท2.CanGrow = false
        Me.Txt_บาท2.CanShrink = false
        Me.Txt_บาท2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.228964328765869R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_บาท2.Name = "Txt_บาท2"
        Me.Txt_บาท2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3807198405265808R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท2.Value = "บาท"
        '
        'Txt_Price_Sale2
        '
        Me.Txt_Price_Sale2.CanGrow = false
        Me.Txt_Price_Sale2.CanShrink = false
        Me.Txt_Price_Sale2.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale2.Format = "{0:N2}"
        Me.Txt_Price_Sale2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.928965091705322R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_Price_Sale2.Name = "Txt_Price_Sale2"
        Me.Txt_Price_Sale2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299798846244812R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Price_Sale2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale2.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_ราคา3
        '
        Me.Txt_ราคา3.CanGrow = false
        Me.Txt_ราคา3.CanShrink = false
        Me.Txt_ราคา3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.42896556854248R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_ราคา3.Name = "Txt_ราคา3"
        Me.Txt_ราคา3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ราคา3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา3.Value = "ราคา"
        '
        'Txt_บาท3
        '
        Me.Txt_บาท3.CanGrow = false
        Me.Txt_บาท3.CanShrink = false
        Me.Txt_บาท3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.231673240661621R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_บาท3.Name = "Txt_บาท3"
        Me.Txt_บาท3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.37311792373657227R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท3.Value = "บาท"
        '
        'Txt_Price_Sale3
        '
        Me.Txt_Price_Sale3.CanGrow = false
        Me.Txt_Price_Sale3.CanShrink = false
        Me.Txt_Price_Sale3.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale3.Format = "{0:N2}"
        Me.Txt_Price_Sale3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.931674003601074R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_Price_Sale3.Name = "Txt_Price_Sale3"
        Me.Txt_Price_Sale3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299798846244812R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Price_Sale3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale3.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.CanGrow = false
        Me.Txt_Prd_Name.CanShrink = false
        Me.Txt_Prd_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4141736626625061R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000012397766113R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.Txt_Prd_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Prd_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Prd_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Prd_Name.Value = "= Fields.PK_Name"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.CanGrow = false
        Me.Txt_Price_Sale.CanShrink = false
        Me.Txt_Price_Sale.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale.Format = "{0:N2}"
        Me.Txt_Price_Sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.914373517036438R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Price_Sale.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4141736626625061R), Telerik.Reporting.Drawing.Unit.Cm(0.30447497963905334R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000010013580322R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Barcode128.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Txt_Barcode128.Value = "= Fields.PK_ID"
        '
        'Txt_บาท
        '
        Me.Txt_บาท.CanGrow = false
        Me.Txt_บาท.CanShrink = false
        Me.Txt_บาท.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.214373826980591R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_บาท.Name = "Txt_บาท"
        Me.Txt_บาท.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3997034430503845R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท.Value = "บาท"
        '
        'Txt_ราคา
        '
        Me.Txt_ราคา.CanGrow = false
        Me.Txt_ราคา.CanShrink = false
        Me.Txt_ราคา.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4141736626625061R), Telerik.Reporting.Drawing.Unit.Cm(0.90635007619857788R))
        Me.Txt_ราคา.Name = "Txt_ราคา"
        Me.Txt_ราคา.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ราคา.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา.Value = "ราคา"
        '
        'Report_Barcode_Code128_A5_PK
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_Code128_A5_PK"
        Me.PageSettings.Landscape = false
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(145.99899291992188R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Price_Sale4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode3 As Telerik.Reporting.Barcode
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Prd_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    Friend WithEvents Txt_บาท As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา As Telerik.Reporting.TextBox
End Class
