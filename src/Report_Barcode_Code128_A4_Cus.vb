''' <summary>
''' Every column binds the same row, so each customer gets three identical labels.
''' </summary>
Public Class Report_Barcode_Code128_A4_Cus
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Its query has no WHERE clause, so the report prints one detail row for every tb_Customer
    ''' record, and each row holds all three labels.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Cus_ID1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Name1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Columns 6.3 cm wide at 0, 6.9 and 13.7 cm end at 20 cm, inside A4's 202 mm between margins.
    ''' </summary>
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    Friend WithEvents Txt_Name2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Cus_ID2 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode3 As Telerik.Reporting.Barcode
    Friend WithEvents Txt_Name3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Cus_ID3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each barcode is encoded as Code128B from Cus_ID, between the name text above and the ID text
    ''' below, inside the 1.7 cm detail height.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode

    ''' <summary>
    ''' InitializeComponent must run first, because every field stays Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Cus_ID1 = New Telerik.Reporting.TextBox()
        Me.Txt_Name1 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.Txt_Name2 = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_ID2 = New Telerik.Reporting.TextBox()
        Me.Barcode3 = New Telerik.Reporting.Barcode()
        Me.Txt_Name3 = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_ID3 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-db.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated Se" &
    "curity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        Cus_ID, Cus_Name_Last" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Customer"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(17.000001907348633R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Cus_ID1, Me.Txt_Name1, Me.Barcode1, Me.Barcode2, Me.Txt_Name2, Me.Txt_Cus_ID2, Me.Barcode3, Me.Txt_Name3, Me.Txt_Cus_ID3})
        Me.detail.Name = "detail"
        '
        'Txt_Cus_ID1
        '
        Me.Txt_Cus_ID1.CanGrow = False
        Me.Txt_Cus_ID1.CanShrink = False
        Me.Txt_Cus_ID1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0003998279571533R))
        Me.Txt_Cus_ID1.Name = "Txt_Cus_ID1"
        Me.Txt_Cus_ID1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.2997998595237732R))
        Me.Txt_Cus_ID1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Cus_ID1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Cus_ID1.Value = "=Fields.Cus_ID"
        '
        'Txt_Name1
        '
        Me.Txt_Name1.CanGrow = False
        Me.Txt_Name1.CanShrink = False
        Me.Txt_Name1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Txt_Name1.Name = "Txt_Name1"
        Me.Txt_Name1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.2998998761177063R))
        Me.Txt_Name1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Name1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Name1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Name1.Value = "=Fields.Cus_Name_Last"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.30049964785575867R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299899578094482R), Telerik.Reporting.Drawing.Unit.Cm(0.6997002959251404R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode1.Value = "= Fields.Cus_ID"
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.300199955701828R))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299899578094482R), Telerik.Reporting.Drawing.Unit.Cm(0.6997002959251404R))
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode2.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode2.Value = "= Fields.Cus_ID"
        '
        'Txt_Name2
        '
        Me.Txt_Name2.CanGrow = False
        Me.Txt_Name2.CanShrink = False
        Me.Txt_Name2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Txt_Name2.Name = "Txt_Name2"
        Me.Txt_Name2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.2998998761177063R))
        Me.Txt_Name2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Name2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Name2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Name2.Value = "=Fields.Cus_Name_Last"
        '
        'Txt_Cus_ID2
        '
        Me.Txt_Cus_ID2.CanGrow = False
        Me.Txt_Cus_ID2.CanShrink = False
        Me.Txt_Cus_ID2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.0145751237869263R))
        Me.Txt_Cus_ID2.Name = "Txt_Cus_ID2"
        Me.Txt_Cus_ID2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.2997998595237732R))
        Me.Txt_Cus_ID2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Cus_ID2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Cus_ID2.Value = "=Fields.Cus_ID"
        '
        'Barcode3
        '
        Me.Barcode3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699904441833496R), Telerik.Reporting.Drawing.Unit.Cm(0.3244493901729584R))
        Me.Barcode3.Name = "Barcode3"
        Me.Barcode3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299899578094482R), Telerik.Reporting.Drawing.Unit.Cm(0.6997002959251404R))
        Me.Barcode3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.Barcode3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode3.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128B
        Me.Barcode3.Value = "= Fields.Cus_ID"
        '
        'Txt_Name3
        '
        Me.Txt_Name3.CanGrow = False
        Me.Txt_Name3.CanShrink = False
        Me.Txt_Name3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699904441833496R), Telerik.Reporting.Drawing.Unit.Cm(0.024049727246165276R))
        Me.Txt_Name3.Name = "Txt_Name3"
        Me.Txt_Name3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.2998998761177063R))
        Me.Txt_Name3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Name3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Name3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Name3.Value = "=Fields.Cus_Name_Last"
        '
        'Txt_Cus_ID3
        '
        Me.Txt_Cus_ID3.CanGrow = False
        Me.Txt_Cus_ID3.CanShrink = False
        Me.Txt_Cus_ID3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699904441833496R), Telerik.Reporting.Drawing.Unit.Cm(1.0243500471115112R))
        Me.Txt_Cus_ID3.Name = "Txt_Cus_ID3"
        Me.Txt_Cus_ID3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.2997998595237732R))
        Me.Txt_Cus_ID3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Cus_ID3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Cus_ID3.Value = "=Fields.Cus_ID"
        '
        'Report_Barcode_Code128_A4_Cus
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report_Barcode_Code128_A4"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(199.9990234375R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
