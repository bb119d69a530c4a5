Partial Class Report_Barcode_Code128_A9
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Prd_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.Txt_บาท = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา2 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท2 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale2 = New Telerik.Reporting.TextBox()
        Me.Txt_ราคา3 = New Telerik.Reporting.TextBox()
        Me.Txt_บาท3 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Sale3 = New Telerik.Reporting.TextBox()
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(20.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Prd_Name, Me.Txt_Price_Sale, Me.Txt_Barcode128, Me.Txt_บาท, Me.Barcode1, Me.TextBox3, Me.Barcode2, Me.TextBox6, Me.Txt_ราคา, Me.Txt_ราคา2, Me.Txt_บาท2, Me.Txt_Price_Sale2, Me.Txt_ราคา3, Me.Txt_บาท3, Me.Txt_Price_Sale3})
        Me.detail.Name = "detail"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.CanGrow = False
        Me.Txt_Prd_Name.CanShrink = False
        Me.Txt_Prd_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7001008987426758R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Txt_Prd_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Prd_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Prd_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Prd_Name.Value = "=Fields.Prd_Name"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.CanGrow = False
        Me.Txt_Price_Sale.CanShrink = False
        Me.Txt_Price_Sale.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price_Sale.Format = "{0:N2}"
        Me.Txt_Price_Sale.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale.Value = "=Fields.Prd_Sale"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.30009862780570984R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6999001502990723R), Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Barcode128.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128A
        Me.Txt_Barcode128.Value = "= Fields.Prd_ID"
        '
        'Txt_บาท
        '
        Me.Txt_บาท.CanGrow = False
        Me.Txt_บาท.CanShrink = False
        Me.Txt_บาท.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.200199842453003R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_บาท.Name = "Txt_บาท"
        Me.Txt_บาท.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.82479953765869141R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_บาท.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_บาท.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_บาท.Value = "บาท"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128A
        Me.Barcode1.Value = "= Fields.Prd_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.CanShrink = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.599998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000007629394531R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=Fields.Prd_Name"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Barcode2.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128A
        Me.Barcode2.Value = "= Fields.Prd_ID"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.CanShrink = False
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=Fields.Prd_Name"
        '
        'Txt_ราคา
        '
        Me.Txt_ราคา.CanGrow = False
        Me.Txt_ราคา.CanShrink = False
        Me.Txt_ราคา.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3000999689102173R), Telerik.Reporting.Drawing.Unit.Cm(1.300300121307373R))
        Me.Txt_ราคา.Name = "Txt_ราคา"
        Me.Txt_ราคา.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69989991188049316R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา.Value = "ราคา"
        '
        'Txt_ราคา2
        '
        Me.Txt_ราคา2.CanGrow = False
        Me.Txt_ราคา2.CanShrink = False
        Me.Txt_ราคา2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(1.300300121307373R))
        Me.Txt_ราคา2.Name = "Txt_ราคา2"
        Me.Txt_ราคา2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69989991188049316R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา2.Value = "ราคา"
        '
        'Txt_บาท2
        '
        Me.Txt_บาท2.CanGrow = False
        Me.Txt_บาท2.CanShrink = False
        Me.Txt_บาท2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_บาท2.Name = "Txt_บาท2"
        Me.Txt_บาท2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.82479953765869141R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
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
        Me.Txt_Price_Sale2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.299800395965576R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_Price_Sale2.Name = "Txt_Price_Sale2"
        Me.Txt_Price_Sale2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale2.Value = "=Fields.Prd_Sale"
        '
        'Txt_ราคา3
        '
        Me.Txt_ราคา3.CanGrow = False
        Me.Txt_ราคา3.CanShrink = False
        Me.Txt_ราคา3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.900101661682129R), Telerik.Reporting.Drawing.Unit.Cm(1.300300121307373R))
        Me.Txt_ราคา3.Name = "Txt_ราคา3"
        Me.Txt_ราคา3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69989991188049316R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_ราคา3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_ราคา3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_ราคา3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_ราคา3.Value = "ราคา"
        '
        'Txt_บาท3
        '
        Me.Txt_บาท3.CanGrow = False
        Me.Txt_บาท3.CanShrink = False
        Me.Txt_บาท3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.800200462341309R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_บาท3.Name = "Txt_บาท3"
        Me.Txt_บาท3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979950189590454R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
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
        Me.Txt_Price_Sale3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600001335144043R), Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R))
        Me.Txt_Price_Sale3.Name = "Txt_Price_Sale3"
        Me.Txt_Price_Sale3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.Txt_Price_Sale3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Price_Sale3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_Sale3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_Sale3.Value = "=Fields.Prd_Sale"
        '
        'Report_Barcode_EAN13
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_EAN13"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(146.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Prd_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท As Telerik.Reporting.TextBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ราคา3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_บาท3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Sale3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
End Class
