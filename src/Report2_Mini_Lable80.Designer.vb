Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class Report2_Mini_Lable80
    Inherits Telerik.Reporting.Report
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Title_Bill As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Book_Name1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Bil_id2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Bil_id As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Total_Price_Recive2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents Text_status As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Next_END As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Next_END As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Sing_Cus2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report2_Mini_Lable80))
        Dim code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Title_Bill = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Book_Name1 = New Telerik.Reporting.TextBox()
        Me.Txt_Bil_id2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Txt_Bil_id = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Price_Recive2 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.Text_status = New Telerik.Reporting.TextBox()
        Me.Txt_Next_END = New Telerik.Reporting.TextBox()
        Me.Lbl_Next_END = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Txt_Sing_Cus2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbhost.example\SQLEXPRESS;Initial Catalog=Database_Jumnum;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'detail
        '
        Me.detail.Height = Unit.Mm(150.04)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title_Bill, Me.Txt_Shop_Phone, Me.Txt_Shop_Add, Me.Txt_Book_Name1, Me.Txt_Bil_id2, Me.TextBox1, Me.TextBox2, Me.Txt_Bil_id, Me.TextBox14, Me.TextBox15, Me.Txt_Barcode128, Me.TextBox25, Me.TextBox4, Me.TextBox5, Me.TextBox7, Me.TextBox8, Me.TextBox61, Me.TextBox60, Me.TextBox59, Me.TextBox58, Me.TextBox57, Me.TextBox55, Me.TextBox49, Me.TextBox56, Me.TextBox50, Me.TextBox54, Me.TextBox48, Me.Lbl_Total_Price_Recive2, Me.TextBox47, Me.TextBox52, Me.Text_status, Me.Txt_Next_END, Me.Lbl_Next_END, Me.TextBox34, Me.TextBox30, Me.TextBox29, Me.Txt_Sing_Cus2, Me.Txt_Shop_Name, Me.TextBox39, Me.TextBox37})
        Me.detail.Name = "detail"
        '
        'Txt_Title_Bill
        '
        Me.Txt_Title_Bill.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.247R))
        Me.Txt_Title_Bill.Name = "Txt_Title_Bill"
        Me.Txt_Title_Bill.Size = New SizeU(Unit.Cm(7.518R), Unit.Cm(1.023R))
        Me.Txt_Title_Bill.Style.Font.Bold = True
        Me.Txt_Title_Bill.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Title_Bill.Style.Font.Size = Unit.Point(20.0R)
        Me.Txt_Title_Bill.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Title_Bill.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Title_Bill.StyleName = "Title"
        Me.Txt_Title_Bill.Value = "ตั๋วจำนำ-ขายฝาก"
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.CanGrow = True
        Me.Txt_Shop_Phone.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.641R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New SizeU(Unit.Cm(7.518R), Unit.Cm(0.365R))
        Me.Txt_Shop_Phone.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Phone.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Shop_Phone.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Shop_Phone.StyleName = "Data"
        Me.Txt_Shop_Phone.Value = "Shop_Phone"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.27R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New SizeU(Unit.Cm(7.518R), Unit.Cm(0.37R))
        Me.Txt_Shop_Add.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Add.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Shop_Add.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Shop_Add.StyleName = "Data"
        Me.Txt_Shop_Add.Value = "Shop_Add"
        '
        'Txt_Book_Name1
        '
        Me.Txt_Book_Name1.CanGrow = True
        Me.Txt_Book_Name1.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.011R))
        Me.Txt_Book_Name1.Name = "Txt_Book_Name1"
        Me.Txt_Book_Name1.Size = New SizeU(Unit.Cm(7.518R), Unit.Cm(0.35R))
        Me.Txt_Book_Name1.Style.Color = System.Drawing.Color.Black
        Me.Txt_Book_Name1.Style.Font.Bold = False
        Me.Txt_Book_Name1.Style.Font.Name = "Tahoma"
        Me.Txt_Book_Name1.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Book_Name1.Style.TextAlign = HorizontalAlign.Left
        Me.Txt_Book_Name1.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Book_Name1.StyleName = "Data"
        Me.Txt_Book_Name1.Value = "Book Name"
        '
        'Txt_Bil_id2
        '
        Me.Txt_Bil_id2.CanGrow = True
        Me.Txt_Bil_id2.Location = New PointU(Unit.Cm(2.064R), Unit.Cm(3.175R))
        Me.Txt_Bil_id2.Name = "Txt_Bil_id2"
        Me.Txt_Bil_id2.Size = New SizeU(Unit.Cm(5.454R), Unit.Cm(0.462R))
        Me.Txt_Bil_id2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt_Bil_id2.Style.BorderStyle.Bottom = BorderType.Solid
        Me.Txt_Bil_id2.Style.Font.Bold = False
        Me.Txt_Bil_id2.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id2.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Bil_id2.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Bil_id2.StyleName = "Caption"
        Me.Txt_Bil_id2.Value = "= Fields.Contract_Number"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.672R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(1.925R), Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "เลขที่บิล :"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New PointU(Unit.Cm(0R), Unit.Cm(3.175R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(1.918R), Unit.Cm(0.462R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่สัญญา :"
        '
        'Txt_Bil_id
        '
        Me.Txt_Bil_id.CanGrow = True
        Me.Txt_Bil_id.Location = New PointU(Unit.Cm(2.064R), Unit.Cm(2.672R))
        Me.Txt_Bil_id.Name = "Txt_Bil_id"
        Me.Txt_Bil_id.Size = New SizeU(Unit.Cm(5.454R), Unit.Cm(0.5R))
        Me.Txt_Bil_id.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt_Bil_id.Style.BorderStyle.Bottom = BorderType.Solid
        Me.Txt_Bil_id.Style.Font.Bold = True
        Me.Txt_Bil_id.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Bil_id.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Bil_id.StyleName = "Caption"
        Me.Txt_Bil_id.Value = "= Fields.Bil_ID"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New PointU(Unit.Cm(0R), Unit.Cm(3.651R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(1.918R), Unit.Cm(0.5R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "วันที่บริการ :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox15.Format = "{0}"
        Me.TextBox15.Location = New PointU(Unit.Cm(2.064R), Unit.Cm(3.651R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(5.454R), Unit.Cm(0.5R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "= Fields.Day_Service"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Encoder = code128Encoder1
        Me.Txt_Barcode128.Location = New PointU(Unit.Cm(0.291R), Unit.Cm(4.151R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New SizeU(Unit.Cm(7.226R), Unit.Cm(1.175R))
        Me.Txt_Barcode128.Style.Font.Size = Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = VerticalAlign.Bottom
        Me.Txt_Barcode128.Value = "= Fields.Bil_ID"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New PointU(Unit.Cm(0R), Unit.Cm(5.382R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(2.2R), Unit.Cm(0.5R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "AngsanaUPC"
        Me.TextBox25.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = " ผู้ขายฝาก"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New PointU(Unit.Cm(0.291R), Unit.Cm(5.953R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(0.967R), Unit.Cm(0.5R))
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
        Me.TextBox5.Location = New PointU(Unit.Cm(0.291R), Unit.Cm(6.453R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(0.967R), Unit.Cm(0.487R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "AngsanaUPC"
        Me.TextBox5.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "ที่อยู่ :"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New PointU(Unit.Cm(1.343R), Unit.Cm(5.953R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(6.201R), Unit.Cm(0.498R))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox8.Location = New PointU(Unit.Cm(1.343R), Unit.Cm(6.453R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(6.201R), Unit.Cm(0.485R))
        Me.TextBox8.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Name = "AngsanaUPC"
        Me.TextBox8.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2+ ""   เบอร์โทร  ""+ Fields.Cus_Phone"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = True
        Me.TextBox61.Location = New PointU(Unit.Cm(0R), Unit.Cm(7.451R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New SizeU(Unit.Cm(4.059R), Unit.Cm(0.503R))
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Name = "AngsanaUPC"
        Me.TextBox61.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox61.StyleName = "Data"
        Me.TextBox61.Value = " สินทรัพย์ฝากขาย"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Location = New PointU(Unit.Cm(0.265R), Unit.Cm(7.954R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New SizeU(Unit.Cm(1.653R), Unit.Cm(0.5R))
        Me.TextBox60.Style.Font.Bold = True
        Me.TextBox60.Style.Font.Name = "AngsanaUPC"
        Me.TextBox60.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox60.StyleName = "Data"
        Me.TextBox60.Value = "สินทรัพย์ :"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New PointU(Unit.Cm(1.918R), Unit.Cm(7.954R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(Unit.Cm(5.6R), Unit.Cm(0.5R))
        Me.TextBox59.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Name = "AngsanaUPC"
        Me.TextBox59.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox59.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "= Fields.Prd_Type+ "" "" + Fields.Prd_Bran + ""  "" + Fields.Prd_Name+""  IMEI ""+ Fields.Prd_IMEI"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New PointU(Unit.Cm(0.265R), Unit.Cm(8.457R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(Unit.Cm(2.318R), Unit.Cm(0.5R))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Name = "AngsanaUPC"
        Me.TextBox58.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox58.StyleName = "Data"
        Me.TextBox58.Value = "มูลค่าสินทรัพย์ :"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Location = New PointU(Unit.Cm(2.619R), Unit.Cm(8.457R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New SizeU(Unit.Cm(4.898R), Unit.Cm(0.5R))
        Me.TextBox57.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Name = "AngsanaUPC"
        Me.TextBox57.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox57.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox57.StyleName = "Data"
        Me.TextBox57.Value = "= Fields.Prd_Price"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New PointU(Unit.Cm(0.087R), Unit.Cm(9.26R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New SizeU(Unit.Cm(0.924R), Unit.Cm(0.511R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Name = "AngsanaUPC"
        Me.TextBox55.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox55.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "งวดที่"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox49.Location = New PointU(Unit.Cm(0.087R), Unit.Cm(9.771R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(Unit.Cm(0.924R), Unit.Cm(0.494R))
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "= Fields.Level_ID"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New PointU(Unit.Cm(1.029R), Unit.Cm(9.26R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New SizeU(Unit.Cm(3.134R), Unit.Cm(0.511R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Name = "AngsanaUPC"
        Me.TextBox56.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox56.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox56.StyleName = "Caption"
        Me.TextBox56.Value = "วันที่เริ่ม"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Location = New PointU(Unit.Cm(1.029R), Unit.Cm(9.771R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(Unit.Cm(3.134R), Unit.Cm(0.502R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= Fields.Day_Start"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New PointU(Unit.Cm(4.163R), Unit.Cm(9.26R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New SizeU(Unit.Cm(3.381R), Unit.Cm(0.511R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "AngsanaUPC"
        Me.TextBox54.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox54.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox54.StyleName = "Caption"
        Me.TextBox54.Value = "วันที่ครบกำหนด"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New PointU(Unit.Cm(4.163R), Unit.Cm(9.771R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Cm(3.381R), Unit.Cm(0.494R))
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "= Fields.Day_END"
        '
        'Lbl_Total_Price_Recive2
        '
        Me.Lbl_Total_Price_Recive2.CanGrow = True
        Me.Lbl_Total_Price_Recive2.Location = New PointU(Unit.Cm(0.722R), Unit.Cm(10.663R))
        Me.Lbl_Total_Price_Recive2.Name = "Lbl_Total_Price_Recive2"
        Me.Lbl_Total_Price_Recive2.Size = New SizeU(Unit.Cm(3.408R), Unit.Cm(0.563R))
        Me.Lbl_Total_Price_Recive2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_Total_Price_Recive2.Style.Font.Bold = True
        Me.Lbl_Total_Price_Recive2.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Total_Price_Recive2.Style.Font.Size = Unit.Point(14.0R)
        Me.Lbl_Total_Price_Recive2.Style.TextAlign = HorizontalAlign.Center
        Me.Lbl_Total_Price_Recive2.StyleName = "Caption"
        Me.Lbl_Total_Price_Recive2.Value = "รวมยอดเงิน"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox47.Format = "{0:N2}"
        Me.TextBox47.Location = New PointU(Unit.Cm(0.722R), Unit.Cm(11.226R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Cm(3.408R), Unit.Cm(0.502R))
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox47.StyleName = "Data"
        Me.TextBox47.Value = "= Fields.Total_Price"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New PointU(Unit.Cm(4.498R), Unit.Cm(10.663R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(Unit.Cm(3.046R), Unit.Cm(0.563R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Name = "AngsanaUPC"
        Me.TextBox52.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox52.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox52.StyleName = "Caption"
        Me.TextBox52.Value = "สถานะ"
        '
        'Text_status
        '
        Me.Text_status.CanGrow = True
        Me.Text_status.Location = New PointU(Unit.Cm(4.498R), Unit.Cm(11.226R))
        Me.Text_status.Name = "Text_status"
        Me.Text_status.Size = New SizeU(Unit.Cm(3.046R), Unit.Cm(0.534R))
        Me.Text_status.Style.TextAlign = HorizontalAlign.Center
        Me.Text_status.Style.VerticalAlign = VerticalAlign.Middle
        Me.Text_status.StyleName = "Data"
        Me.Text_status.Value = "= Fields.Status"
        '
        'Txt_Next_END
        '
        Me.Txt_Next_END.CanGrow = True
        Me.Txt_Next_END.Format = "{0}"
        Me.Txt_Next_END.Location = New PointU(Unit.Cm(1.487R), Unit.Cm(12.525R))
        Me.Txt_Next_END.Name = "Txt_Next_END"
        Me.Txt_Next_END.Size = New SizeU(Unit.Cm(5.036R), Unit.Cm(0.504R))
        Me.Txt_Next_END.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.Txt_Next_END.Style.Color = System.Drawing.Color.Black
        Me.Txt_Next_END.Style.Font.Bold = True
        Me.Txt_Next_END.Style.Font.Name = "Tahoma"
        Me.Txt_Next_END.Style.Font.Size = Unit.Point(10.0R)
        Me.Txt_Next_END.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Next_END.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Next_END.StyleName = "Data"
        Me.Txt_Next_END.Value = ""
        '
        'Lbl_Next_END
        '
        Me.Lbl_Next_END.CanGrow = True
        Me.Lbl_Next_END.Location = New PointU(Unit.Cm(0.291R), Unit.Cm(12.021R))
        Me.Lbl_Next_END.Name = "Lbl_Next_END"
        Me.Lbl_Next_END.Size = New SizeU(Unit.Cm(7.28R), Unit.Cm(0.504R))
        Me.Lbl_Next_END.Style.Color = System.Drawing.Color.Black
        Me.Lbl_Next_END.Style.Font.Bold = True
        Me.Lbl_Next_END.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Next_END.Style.Font.Size = Unit.Point(14.0R)
        Me.Lbl_Next_END.Style.TextAlign = HorizontalAlign.Center
        Me.Lbl_Next_END.StyleName = "Data"
        Me.Lbl_Next_END.Value = "**กรุณาชำระครั้งต่อไปภายในวันที่ **"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox34.Format = "{0:N2}"
        Me.TextBox34.Location = New PointU(Unit.Cm(1.343R), Unit.Cm(14.093R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Cm(4.588R), Unit.Cm(0.5R))
        Me.TextBox34.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Name = "AngsanaUPC"
        Me.TextBox34.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox34.Style.Visible = True
        Me.TextBox34.StyleName = "Data"
        Me.TextBox34.Value = "= ""( ""+ Fields.EM_Money+"" )"""
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New PointU(Unit.Cm(0.179R), Unit.Cm(13.511R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.5R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "AngsanaUPC"
        Me.TextBox30.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox30.Style.Visible = True
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "ลงชื่อ"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New PointU(Unit.Cm(1.343R), Unit.Cm(13.511R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(4.6R), Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "AngsanaUPC"
        Me.TextBox29.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox29.Style.Visible = True
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = ""
        '
        'Txt_Sing_Cus2
        '
        Me.Txt_Sing_Cus2.CanGrow = True
        Me.Txt_Sing_Cus2.Location = New PointU(Unit.Cm(6.017R), Unit.Cm(13.511R))
        Me.Txt_Sing_Cus2.Name = "Txt_Sing_Cus2"
        Me.Txt_Sing_Cus2.Size = New SizeU(Unit.Cm(1.307R), Unit.Cm(0.5R))
        Me.Txt_Sing_Cus2.Style.Font.Bold = True
        Me.Txt_Sing_Cus2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Sing_Cus2.Style.Font.Size = Unit.Point(14.0R)
        Me.Txt_Sing_Cus2.Style.TextAlign = HorizontalAlign.Left
        Me.Txt_Sing_Cus2.Style.Visible = True
        Me.Txt_Sing_Cus2.StyleName = "Data"
        Me.Txt_Sing_Cus2.Value = "ผู้รับเงิน"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.926R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New SizeU(Unit.Cm(7.518R), Unit.Cm(0.35R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_Shop_Name.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Shop_Name.StyleName = "Data"
        Me.Txt_Shop_Name.Value = "Shop_Name"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New PointU(Unit.Cm(3.777R), Unit.Cm(0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New SizeU(Unit.Cm(0.705R), Unit.Cm(0.247R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Gray
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "พิมพ์"
        '
        'TextBox37
        '
        Me.TextBox37.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox37.Format = "{0:s}"
        Me.TextBox37.Location = New PointU(Unit.Cm(4.565R), Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Cm(2.952R), Unit.Cm(0.247R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Gray
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox37.StyleName = "PageInfo"
        Me.TextBox37.Value = "=NOW()"
        '
        'Report2_Mini_Lable80
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report2_Mini_Lable80"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(1.0R), Unit.Mm(1.0R), Unit.Mm(1.0R), Unit.Mm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New SizeU(Unit.Mm(80.0R), Unit.Mm(220.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Unit.Mm(78.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
