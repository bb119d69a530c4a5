Partial Class Report_Barcode_Code128_A4_4Prd
    Inherits Telerik.Reporting.Report

    '''<summary>
    ''' Required method for Telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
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
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-server.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated S" &
    "ecurity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        Prd_ID, Prd_Name, Prd_Sale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Product"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(15.000000953674316R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_Sale4, Me.Txt_บาท4, Me.Txt_ราคา4, Me.TextBox1, Me.Barcode3, Me.Barcode1, Me.TextBox3, Me.Barcode2, Me.TextBox6, Me.Txt_ราคา2, Me.Txt_บาท2, Me.Txt_Price_Sale2, Me.Txt_ราคา3, Me.Txt_บาท3, Me.Txt_Price_Sale3, Me.Txt_Prd_Name, Me.Txt_Price_Sale, Me.Txt_Barcode128, Me.Txt_บาท, Me.Txt_ราคา})
        Me.detail.Name = "detail"
        '
        'Txt_Price_Sale4
        '
        Me.Txt_Price_Sale4.CanGrow = False
        Me.Txt_Price_Sale4.CanShrink = False
        Me.Txt_Price_Sale4.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale4.Format = "{0:N2}"
        Me.Txt_Price_Sale4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.712082862854004R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_Price_Sale4.Name = "Txt_Price_Sale4"
        Me.Txt_Price_Sale4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9945812225341797R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale4.Value = "=Fields.Prd_Sale"
        '
        'Txt_บาท4
        '
        Me.Txt_บาท4.CanGrow = False
        Me.Txt_บาท4.CanShrink = False
        Me.Txt_บาท4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.706864356994629R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_บาท4.Name = "Txt_บาท4"
        Me.Txt_บาท4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.778861403465271R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท4.Value = "บาท"
        '
        'Txt_ราคา4
        '
        Me.Txt_ราคา4.CanGrow = False
        Me.Txt_ราคา4.CanShrink = False
        Me.Txt_ราคา4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.997708320617676R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_ราคา4.Name = "Txt_ราคา4"
        Me.Txt_ราคา4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา4.Value = "ราคา"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.CanShrink = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.985724449157715R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox1.Value = "=Fields.Prd_Name"
        '
        'Barcode3
        '
        Me.Barcode3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.985724449157715R), Telerik.Reporting.Drawing.Unit.Cm(0.3005000650882721R))
        Me.Barcode3.Name = "Barcode3"
        Me.Barcode3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000030994415283R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode3.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode3.Value = "= Fields.Prd_ID"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9953083992004395R), Telerik.Reporting.Drawing.Unit.Cm(0.3005000650882721R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000014305114746R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode1.Value = "= Fields.Prd_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.CanShrink = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9953083992004395R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000011920928955R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox3.Value = "=Fields.Prd_Name"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.990516662597656R), Telerik.Reporting.Drawing.Unit.Cm(0.3005000650882721R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000030994415283R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode2.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode2.Value = "= Fields.Prd_ID"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.CanShrink = False
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.990516662597656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox6.Value = "=Fields.Prd_Name"
        '
        'Txt_ราคา2
        '
        Me.Txt_ราคา2.CanGrow = False
        Me.Txt_ราคา2.CanShrink = False
        Me.Txt_ราคา2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9808332920074463R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_ราคา2.Name = "Txt_ราคา2"
        Me.Txt_ราคา2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา2.Value = "ราคา"
        '
        'Txt_บาท2
        '
        Me.Txt_บาท2.CanGrow = False
        Me.Txt_บาท2.CanShrink = False
        Me.Txt_บาท2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.7060418128967285R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_บาท2.Name = "Txt_บาท2"
        Me.Txt_บาท2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7788597941398621R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท2.Value = "บาท"
        '
        'Txt_Price_Sale2
        '
        Me.Txt_Price_Sale2.CanGrow = False
        Me.Txt_Price_Sale2.CanShrink = False
        Me.Txt_Price_Sale2.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale2.Format = "{0:N2}"
        Me.Txt_Price_Sale2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.695208549499512R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_Price_Sale2.Name = "Txt_Price_Sale2"
        Me.Txt_Price_Sale2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000994205474854R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale2.Value = "=Fields.Prd_Sale"
        '
        'Txt_ราคา3
        '
        Me.Txt_ราคา3.CanGrow = False
        Me.Txt_ราคา3.CanShrink = False
        Me.Txt_ราคา3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.990516662597656R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_ราคา3.Name = "Txt_ราคา3"
        Me.Txt_ราคา3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา3.Value = "ราคา"
        '
        'Txt_บาท3
        '
        Me.Txt_บาท3.CanGrow = False
        Me.Txt_บาท3.CanShrink = False
        Me.Txt_บาท3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.701250076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_บาท3.Name = "Txt_บาท3"
        Me.Txt_บาท3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.778861403465271R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท3.Value = "บาท"
        '
        'Txt_Price_Sale3
        '
        Me.Txt_Price_Sale3.CanGrow = False
        Me.Txt_Price_Sale3.CanShrink = False
        Me.Txt_Price_Sale3.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale3.Format = "{0:N2}"
        Me.Txt_Price_Sale3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.69041633605957R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_Price_Sale3.Name = "Txt_Price_Sale3"
        Me.Txt_Price_Sale3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000994205474854R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale3.Value = "=Fields.Prd_Sale"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.CanGrow = False
        Me.Txt_Prd_Name.CanShrink = False
        Me.Txt_Prd_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.30030012130737305R))
        Me.Txt_Prd_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Prd_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Prd_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Prd_Name.Value = "=Fields.Prd_Name"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.CanGrow = False
        Me.Txt_Price_Sale.CanShrink = False
        Me.Txt_Price_Sale.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale.Format = "{0:N2}"
        Me.Txt_Price_Sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0001001358032227R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_Price_Sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale.Value = "=Fields.Prd_Sale"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.3005000650882721R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5993998646736145R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Txt_Barcode128.Value = "= Fields.Prd_ID"
        '
        'Txt_บาท
        '
        Me.Txt_บาท.CanGrow = False
        Me.Txt_บาท.CanShrink = False
        Me.Txt_บาท.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7108333110809326R), Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R))
        Me.Txt_บาท.Name = "Txt_บาท"
        Me.Txt_บาท.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.778759241104126R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_บาท.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท.Value = "บาท"
        '
        'Txt_ราคา
        '
        Me.Txt_ราคา.CanGrow = False
        Me.Txt_ราคา.CanShrink = False
        Me.Txt_ราคา.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.9000999331474304R))
        Me.Txt_ราคา.Name = "Txt_ราคา"
        Me.Txt_ราคา.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.29960012435913086R))
        Me.Txt_ราคา.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา.Value = "ราคา"
        '
        'Report_Barcode_Code128_A4_4Prd
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_Code128_A4_4Prd"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(194.99899291992188R)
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
