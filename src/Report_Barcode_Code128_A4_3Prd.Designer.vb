Partial Class Report_Barcode_Code128_A4_3Prd
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Price_Sale3 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท3 = New Telerik.Reporting.TextBox()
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
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        Prd_ID, Prd_Name, Prd_Sale" & vbCrLf & "FROM            tb_Product"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(23.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_Sale3, Me.Txt_บาท3, Me.Txt_ราคา3, Me.Txt_Price_Sale2, Me.Txt_บาท2, Me.Txt_ราคา2, Me.Txt_ราคา, Me.TextBox6, Me.Barcode2, Me.TextBox3, Me.Barcode1, Me.Txt_บาท, Me.Txt_Barcode128, Me.Txt_Price_Sale, Me.Txt_Prd_Name})
        Me.detail.Name = "detail"
        '
        'Txt_Price_Sale3
        '
        Me.Txt_Price_Sale3.CanGrow = False
        Me.Txt_Price_Sale3.CanShrink = False
        Me.Txt_Price_Sale3.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale3.Format = "{0:N2}"
        Me.Txt_Price_Sale3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.48343276977539R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_Price_Sale3.Name = "Txt_Price_Sale3"
        Me.Txt_Price_Sale3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Price_Sale3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale3.Value = "=Fields.Prd_Sale"
        '
        'Txt_บาท3
        '
        Me.Txt_บาท3.CanGrow = False
        Me.Txt_บาท3.CanShrink = False
        Me.Txt_บาท3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.683633804321289R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_บาท3.Name = "Txt_บาท3"
        Me.Txt_บาท3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.07479989528656R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_บาท3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท3.Value = "บาท"
        '
        'Txt_ราคา3
        '
        Me.Txt_ราคา3.CanGrow = False
        Me.Txt_ราคา3.CanShrink = False
        Me.Txt_ราคา3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783332824707031R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_ราคา3.Name = "Txt_ราคา3"
        Me.Txt_ราคา3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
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
        Me.Txt_Price_Sale2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.191766738891602R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_Price_Sale2.Name = "Txt_Price_Sale2"
        Me.Txt_Price_Sale2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Price_Sale2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale2.Value = "=Fields.Prd_Sale"
        '
        'Txt_บาท2
        '
        Me.Txt_บาท2.CanGrow = False
        Me.Txt_บาท2.CanShrink = False
        Me.Txt_บาท2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.391966819763184R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_บาท2.Name = "Txt_บาท2"
        Me.Txt_บาท2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0997999906539917R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_บาท2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท2.Value = "บาท"
        '
        'Txt_ราคา2
        '
        Me.Txt_ราคา2.CanGrow = False
        Me.Txt_ราคา2.CanShrink = False
        Me.Txt_ราคา2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.491666316986084R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_ราคา2.Name = "Txt_ราคา2"
        Me.Txt_ราคา2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_ราคา2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา2.Value = "ราคา"
        '
        'Txt_ราคา
        '
        Me.Txt_ราคา.CanGrow = False
        Me.Txt_ราคา.CanShrink = False
        Me.Txt_ราคา.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_ราคา.Name = "Txt_ราคา"
        Me.Txt_ราคา.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_ราคา.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา.Value = "ราคา"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.CanShrink = False
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783332824707031R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.099898815155029R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox6.Value = "=Fields.Prd_Name"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4003000259399414R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode2.Symbology = CType(8, Telerik.Reporting.Barcode.SymbologyType)
        Me.Barcode2.Value = "= Fields.Prd_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.CanShrink = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.491666316986084R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox3.Value = "=Fields.Prd_Name"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.4003000259399414R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Symbology = CType(8, Telerik.Reporting.Barcode.SymbologyType)
        Me.Barcode1.Value = "= Fields.Prd_ID"
        '
        'Txt_บาท
        '
        Me.Txt_บาท.CanGrow = False
        Me.Txt_บาท.CanShrink = False
        Me.Txt_บาท.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_บาท.Name = "Txt_บาท"
        Me.Txt_บาท.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0997999906539917R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_บาท.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท.Value = "บาท"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4003000259399414R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699899673461914R), Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Symbology = CType(8, Telerik.Reporting.Barcode.SymbologyType)
        Me.Txt_Barcode128.Value = "= Fields.Prd_ID"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.CanGrow = False
        Me.Txt_Price_Sale.CanShrink = False
        Me.Txt_Price_Sale.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale.Format = "{0:N2}"
        Me.Txt_Price_Sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(1.3005003929138184R))
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Price_Sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale.Value = "=Fields.Prd_Sale"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.CanGrow = False
        Me.Txt_Prd_Name.CanShrink = False
        Me.Txt_Prd_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Txt_Prd_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Prd_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Prd_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Prd_Name.Value = "=Fields.Prd_Name"
        '
        'Report_Barcode_Code128_A4_3Prd
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_Code128_A4_3Prd"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(195.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Price_Sale3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท3 As Telerik.Reporting.TextBox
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
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    Friend WithEvents Txt_Price_Sale As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Prd_Name As Telerik.Reporting.TextBox
End Class
