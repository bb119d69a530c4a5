''' <summary>
''' Each 20 mm detail row prints three copies of one package's label side by side, all bound to the
''' same PK_ID, PK_Name and PK_Total_Sale fields.
''' </summary>
Public Class Report_Barcode_Code128_A9_PK
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The constructor builds the whole layout through InitializeComponent, which also sets
    ''' SqlDataSource1 as the report's DataSource, so every tb_Package row produces one detail band.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Required method for telerik Reporting designer support. Do not change the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Price_Sale3 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา3 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale2 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท2 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา2 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.Txt_บาท = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.Txt_Price_Sale = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Name = New Telerik.Reporting.TextBox()
        Me.Txt_บาท3 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=db-server.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated Se" &
    "curity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        PK_ID, PK_Name, PK_Total_Sale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Package"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(20R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_Sale3, Me.Txt_ราคา3, Me.Txt_Price_Sale2, Me.Txt_บาท2, Me.Txt_ราคา2, Me.Txt_ราคา, Me.TextBox6, Me.Barcode2, Me.TextBox3, Me.Barcode1, Me.Txt_บาท, Me.Txt_Barcode128, Me.Txt_Price_Sale, Me.Txt_Prd_Name, Me.Txt_บาท3})
        Me.detail.Name = "detail"
        '
        'Txt_Price_Sale3
        '
        Me.Txt_Price_Sale3.CanGrow = False
        Me.Txt_Price_Sale3.CanShrink = False
        Me.Txt_Price_Sale3.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale3.Format = "{0:N2}"
        Me.Txt_Price_Sale3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_Price_Sale3.Name = "Txt_Price_Sale3"
        Me.Txt_Price_Sale3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_Price_Sale3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale3.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_ราคา3
        '
        Me.Txt_ราคา3.CanGrow = False
        Me.Txt_ราคา3.CanShrink = False
        Me.Txt_ราคา3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.885624885559082R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_ราคา3.Name = "Txt_ราคา3"
        Me.Txt_ราคา3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_ราคา3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา3.Value = "ราคา"
        '
        'Txt_Price_Sale2
        '
        Me.Txt_Price_Sale2.CanGrow = False
        Me.Txt_Price_Sale2.CanShrink = False
        Me.Txt_Price_Sale2.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale2.Format = "{0:N2}"
        Me.Txt_Price_Sale2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.314999580383301R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.Txt_Price_Sale2.Name = "Txt_Price_Sale2"
        Me.Txt_Price_Sale2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_Price_Sale2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale2.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_บาท2
        '
        Me.Txt_บาท2.CanGrow = False
        Me.Txt_บาท2.CanShrink = False
        Me.Txt_บาท2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5152006149292R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.Txt_บาท2.Name = "Txt_บาท2"
        Me.Txt_บาท2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7764670252799988R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_บาท2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท2.Value = "บาท"
        '
        'Txt_ราคา2
        '
        Me.Txt_ราคา2.CanGrow = False
        Me.Txt_ราคา2.CanShrink = False
        Me.Txt_ราคา2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.600625038146973R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.Txt_ราคา2.Name = "Txt_ราคา2"
        Me.Txt_ราคา2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_ราคา2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา2.Value = "ราคา"
        '
        'Txt_ราคา
        '
        Me.Txt_ราคา.CanGrow = False
        Me.Txt_ราคา.CanShrink = False
        Me.Txt_ราคา.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.33009907603263855R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.Txt_ราคา.Name = "Txt_ราคา"
        Me.Txt_ราคา.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_ราคา.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา.Value = "ราคา"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.CanShrink = False
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.885624885559082R), Telerik.Reporting.Drawing.Unit.Cm(-2.102719331986691E-09R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox6.Value = "= Fields.PK_Name"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.885624885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode2.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode2.Value = "= Fields.PK_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.CanShrink = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.582500457763672R), Telerik.Reporting.Drawing.Unit.Cm(-2.102719331986691E-09R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7175018787384033R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox3.Value = "= Fields.PK_Name"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.600001335144043R), Telerik.Reporting.Drawing.Unit.Cm(0.4002000391483307R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode1.Value = "= Fields.PK_ID"
        '
        'Txt_บาท
        '
        Me.Txt_บาท.CanGrow = False
        Me.Txt_บาท.CanShrink = False
        Me.Txt_บาท.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.237590789794922R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.Txt_บาท.Name = "Txt_บาท"
        Me.Txt_บาท.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7623092532157898R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_บาท.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท.Value = "บาท"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4002000391483307R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6999001502990723R), Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Txt_Barcode128.Value = "= Fields.PK_ID"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.CanGrow = False
        Me.Txt_Price_Sale.CanShrink = False
        Me.Txt_Price_Sale.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale.Format = "{0:N2}"
        Me.Txt_Price_Sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0301989316940308R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_Price_Sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale.Value = "= Fields.PK_Total_Sale"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.CanGrow = False
        Me.Txt_Prd_Name.CanShrink = False
        Me.Txt_Prd_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.30593305826187134R), Telerik.Reporting.Drawing.Unit.Cm(-2.102719331986691E-09R))
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.693966865539551R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Txt_Prd_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.Txt_Prd_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Prd_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Prd_Name.Value = "= Fields.PK_Name"
        '
        'Txt_บาท3
        '
        Me.Txt_บาท3.CanGrow = False
        Me.Txt_บาท3.CanShrink = False
        Me.Txt_บาท3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.81770133972168R), Telerik.Reporting.Drawing.Unit.Cm(1.3002002239227295R))
        Me.Txt_บาท3.Name = "Txt_บาท3"
        Me.Txt_บาท3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7822984457015991R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_บาท3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท3.Value = "บาท"
        '
        'Report_Barcode_Code128_A9_PK
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_Code128_A9_PK"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1R), Telerik.Reporting.Drawing.Unit.Mm(1R), Telerik.Reporting.Drawing.Unit.Mm(4R), Telerik.Reporting.Drawing.Unit.Mm(4R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(145.99899291992188R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Price_Sale3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents Txt_บาท As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each of the three barcodes encodes PK_ID as Code128B in a 3.7 by 0.9 cm box, placed at x
    ''' 0.3, 5.6 and 10.89 cm.
    ''' </summary>
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    ''' <summary>
    ''' The price uses the en culture with N2, so 1234.5 prints as "1,234.50".
    ''' </summary>
    Friend WithEvents Txt_Price_Sale As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The name boxes have CanGrow set to False, so a long PK_Name cannot enlarge its 0.4 cm box.
    ''' </summary>
    Friend WithEvents Txt_Prd_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท3 As Telerik.Reporting.TextBox
End Class
