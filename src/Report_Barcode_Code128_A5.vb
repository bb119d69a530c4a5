' Prints Code 128 barcode labels from the product table of a SQL Server database. The SQL data
' source selects the ID, name and sale price of each product and is bound as the report's data
' source, so the detail section repeats once per row. Each label stacks the product name, a
' barcode that encodes the product ID, and a price between two fixed Thai text boxes. Every item
' field stays Nothing until InitializeComponent runs.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Every column binds to the same record, so each detail row prints one product four times, at 0.4,
''' 4.4, 8.4 and 12.4 cm. The 146 mm width plus the 1 mm left and right margins fills the 148 mm A5
''' width exactly.
''' </summary>
Public Class Report_Barcode_Code128_A5
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Any setup added here must follow InitializeComponent, because that call creates every report
    ''' item.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    '''Required method for telerik Reporting designer support - 
    ''' do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_ราคา = New Telerik.Reporting.TextBox()
        Me.Txt_บาท = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.Txt_Price_Sale = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale3 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท3 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา3 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale2 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท2 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา2 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.Barcode3 = New Telerik.Reporting.Barcode()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา4 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท4 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated Se" &
    "curity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        Prd_ID, Prd_Name, Prd_Sale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Product"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ราคา, Me.Txt_บาท, Me.Txt_Barcode128, Me.Txt_Price_Sale, Me.Txt_Prd_Name, Me.Txt_Price_Sale3, Me.Txt_บาท3, Me.Txt_ราคา3, Me.Txt_Price_Sale2, Me.Txt_บาท2, Me.Txt_ราคา2, Me.TextBox6, Me.Barcode2, Me.TextBox3, Me.Barcode1, Me.Barcode3, Me.TextBox1, Me.Txt_ราคา4, Me.Txt_บาท4, Me.Txt_Price_Sale4})
        Me.detail.Name = "detail"
        '
        'Txt_ราคา
        '
        Me.Txt_ราคา.CanGrow = False
        Me.Txt_ราคา.CanShrink = False
        Me.Txt_ราคา.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_ราคา.Name = "Txt_ราคา"
        Me.Txt_ราคา.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา.Value = "ราคา"
        '
        'Txt_บาท
        '
        Me.Txt_บาท.CanGrow = False
        Me.Txt_บาท.CanShrink = False
        Me.Txt_บาท.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2001986503601074R), Telerik.Reporting.Drawing.Unit.Cm(0.90019994974136353R))
        Me.Txt_บาท.Name = "Txt_บาท"
        Me.Txt_บาท.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39970344305038452R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท.Value = "บาท"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.3006000518798828R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000010013580322R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128
        Me.Txt_Barcode128.Value = "= Fields.Prd_ID"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.CanGrow = False
        Me.Txt_Price_Sale.CanShrink = False
        Me.Txt_Price_Sale.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale.Format = "{0:N2}"
        Me.Txt_Price_Sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90019994974136353R), Telerik.Reporting.Drawing.Unit.Cm(0.90019994974136353R))
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale.Value = "=Fields.Prd_Sale"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.CanGrow = False
        Me.Txt_Prd_Name.CanShrink = False
        Me.Txt_Prd_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000012397766113R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.Txt_Prd_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Prd_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Prd_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Prd_Name.Value = "=Fields.Prd_Name"
        '
        'Txt_Price_Sale3
        '
        Me.Txt_Price_Sale3.CanGrow = False
        Me.Txt_Price_Sale3.CanShrink = False
        Me.Txt_Price_Sale3.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale3.Format = "{0:N2}"
        Me.Txt_Price_Sale3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.90020030736923218R))
        Me.Txt_Price_Sale3.Name = "Txt_Price_Sale3"
        Me.Txt_Price_Sale3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299798846244812R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale3.Value = "=Fields.Prd_Sale"
        '
        'Txt_บาท3
        '
        Me.Txt_บาท3.CanGrow = False
        Me.Txt_บาท3.CanShrink = False
        Me.Txt_บาท3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.90020030736923218R))
        Me.Txt_บาท3.Name = "Txt_บาท3"
        Me.Txt_บาท3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39980557560920715R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท3.Value = "บาท"
        '
        'Txt_ราคา3
        '
        Me.Txt_ราคา3.CanGrow = False
        Me.Txt_ราคา3.CanShrink = False
        Me.Txt_ราคา3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.90020030736923218R))
        Me.Txt_ราคา3.Name = "Txt_ราคา3"
        Me.Txt_ราคา3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา3.Value = "ราคา"
        '
        'Txt_Price_Sale2
        '
        Me.Txt_Price_Sale2.CanGrow = False
        Me.Txt_Price_Sale2.CanShrink = False
        Me.Txt_Price_Sale2.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale2.Format = "{0:N2}"
        Me.Txt_Price_Sale2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_Price_Sale2.Name = "Txt_Price_Sale2"
        Me.Txt_Price_Sale2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299798846244812R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale2.Value = "=Fields.Prd_Sale"
        '
        'Txt_บาท2
        '
        Me.Txt_บาท2.CanGrow = False
        Me.Txt_บาท2.CanShrink = False
        Me.Txt_บาท2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1999969482421875R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_บาท2.Name = "Txt_บาท2"
        Me.Txt_บาท2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39980405569076538R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท2.Value = "บาท"
        '
        'Txt_ราคา2
        '
        Me.Txt_ราคา2.CanGrow = False
        Me.Txt_ราคา2.CanShrink = False
        Me.Txt_ราคา2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3942828178405762R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_ราคา2.Name = "Txt_ราคา2"
        Me.Txt_ราคา2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา2.Value = "ราคา"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.CanShrink = False
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200200080871582R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox6.Value = "=Fields.Prd_Name"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.30060032010078431R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2002012729644775R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode2.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128
        Me.Barcode2.Value = "= Fields.Prd_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.CanShrink = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3996987342834473R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2003021240234375R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox3.Value = "=Fields.Prd_Name"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3996987342834473R), Telerik.Reporting.Drawing.Unit.Cm(0.30060017108917236R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2003026008605957R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128
        Me.Barcode1.Value = "= Fields.Prd_ID"
        '
        'Barcode3
        '
        Me.Barcode3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.3006000518798828R))
        Me.Barcode3.Name = "Barcode3"
        Me.Barcode3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode3.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128
        Me.Barcode3.Value = "= Fields.Prd_ID"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.CanShrink = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox1.Value = "=Fields.Prd_Name"
        '
        'Txt_ราคา4
        '
        Me.Txt_ราคา4.CanGrow = False
        Me.Txt_ราคา4.CanShrink = False
        Me.Txt_ราคา4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_ราคา4.Name = "Txt_ราคา4"
        Me.Txt_ราคา4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_ราคา4.Value = "ราคา"
        '
        'Txt_บาท4
        '
        Me.Txt_บาท4.CanGrow = False
        Me.Txt_บาท4.CanShrink = False
        Me.Txt_บาท4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.200197219848633R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_บาท4.Name = "Txt_บาท4"
        Me.Txt_บาท4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39980557560920715R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_บาท4.Value = "บาท"
        '
        'Txt_Price_Sale4
        '
        Me.Txt_Price_Sale4.CanGrow = False
        Me.Txt_Price_Sale4.CanShrink = False
        Me.Txt_Price_Sale4.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale4.Format = "{0:N2}"
        Me.Txt_Price_Sale4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.905716896057129R), Telerik.Reporting.Drawing.Unit.Cm(0.90020018815994263R))
        Me.Txt_Price_Sale4.Name = "Txt_Price_Sale4"
        Me.Txt_Price_Sale4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2942805290222168R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Price_Sale4.Value = "=Fields.Prd_Sale"
        '
        'Report_Barcode_Code128_A5
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_Code128_A5"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(146.00001525878906R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' The text boxes here have CanGrow and CanShrink turned off, so a long name is clipped instead
    ''' of stretching the 15 mm row.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_ราคา As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    ''' <summary>
    ''' Price boxes use the "en" culture with N2, so 1234.5 prints as 1,234.50 on any machine.
    ''' </summary>
    Friend WithEvents Txt_Price_Sale As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Prd_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents Barcode3 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale4 As Telerik.Reporting.TextBox
End Class
