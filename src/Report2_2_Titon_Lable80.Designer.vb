Partial Class Report2_2_Titon_Lable80
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not modify using code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report2_2_Titon_Lable80))
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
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
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.Txt_Titon2 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Price_Recive2 = New Telerik.Reporting.TextBox()
        Me.Txt_Sing_Cus2 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbhost.example\SQLEXPRESS;Initial Catalog=Database_Jumnum;Integrated" &
    " Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(138.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Shop_Name, Me.Txt_Title_Bill, Me.Txt_Shop_Phone, Me.Txt_Shop_Add, Me.Txt_Book_Name1, Me.Txt_Bil_id2, Me.TextBox1, Me.TextBox2, Me.Txt_Bil_id, Me.TextBox14, Me.TextBox15, Me.Txt_Barcode128, Me.TextBox25, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox11, Me.TextBox61, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.Txt_Titon2, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox46, Me.TextBox47, Me.TextBox52, Me.Lbl_Total_Price_Recive2, Me.Txt_Sing_Cus2, Me.TextBox29, Me.TextBox30, Me.TextBox34, Me.TextBox16, Me.TextBox13})
        Me.detail.Name = "detail"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(1.27))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Shop_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name.StyleName = "Data"
        Me.Txt_Shop_Name.Value = "Shop_Name"
        '
        'Txt_Title_Bill
        '
        Me.Txt_Title_Bill.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(0.299))
        Me.Txt_Title_Bill.Name = "Txt_Title_Bill"
        Me.Txt_Title_Bill.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.505R), Telerik.Reporting.Drawing.Unit.Cm(0.97R))
        Me.Txt_Title_Bill.Style.Font.Bold = True
        Me.Txt_Title_Bill.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Title_Bill.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.Txt_Title_Bill.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Title_Bill.StyleName = "Title"
        Me.Txt_Title_Bill.Value = "ใบไถ่ถอน"
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.CanGrow = True
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(1.905))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511R), Telerik.Reporting.Drawing.Unit.Cm(0.365R))
        Me.Txt_Shop_Phone.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Shop_Phone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Phone.StyleName = "Data"
        Me.Txt_Shop_Phone.Value = "Shop_Phone"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(1.535))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.51R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Add.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Shop_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Add.StyleName = "Data"
        Me.Txt_Shop_Add.Value = "Shop_Add"
        '
        'Txt_Book_Name1
        '
        Me.Txt_Book_Name1.CanGrow = True
        Me.Txt_Book_Name1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(2.249))
        Me.Txt_Book_Name1.Name = "Txt_Book_Name1"
        Me.Txt_Book_Name1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Book_Name1.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Book_Name1.Style.Font.Bold = False
        Me.Txt_Book_Name1.Style.Font.Name = "Tahoma"
        Me.Txt_Book_Name1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Book_Name1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Book_Name1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Book_Name1.StyleName = "Data"
        Me.Txt_Book_Name1.Value = "Book Name"
        '
        'Txt_Bil_id2
        '
        Me.Txt_Bil_id2.CanGrow = True
        Me.Txt_Bil_id2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(3.102R))
        Me.Txt_Bil_id2.Name = "Txt_Bil_id2"
        Me.Txt_Bil_id2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.106R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.Txt_Bil_id2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Bil_id2.Style.Font.Bold = False
        Me.Txt_Bil_id2.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Bil_id2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Bil_id2.StyleName = "Caption"
        Me.Txt_Bil_id2.Value = "= Fields.Contract_Number"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.234R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "เลขที่บิล :"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(3.102R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.253R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่สัญญา :"
        '
        'Txt_Bil_id
        '
        Me.Txt_Bil_id.CanGrow = True
        Me.Txt_Bil_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.Txt_Bil_id.Name = "Txt_Bil_id"
        Me.Txt_Bil_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.106R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Bil_id.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Bil_id.Style.Font.Bold = True
        Me.Txt_Bil_id.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Bil_id.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Bil_id.StyleName = "Caption"
        Me.Txt_Bil_id.Value = "= Fields.Bil_ID"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(3.578R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.253R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "วันที่บริการ :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox15.Format = "{0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(3.578R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.106R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "= Fields.Day_Service"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Encoder = Code128Encoder1
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.253R), Telerik.Reporting.Drawing.Unit.Cm(4.078R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.945R), Telerik.Reporting.Drawing.Unit.Cm(1.188R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Value = "= Fields.Bil_ID"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(4.767R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.253R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "AngsanaUPC"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "ข้อมูลผู้ขายฝาก"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.271R), Telerik.Reporting.Drawing.Unit.Cm(5.3R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.429R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "AngsanaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "ชื่อ :"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.271R), Telerik.Reporting.Drawing.Unit.Cm(5.803R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.429R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "AngsanaUPC"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "ที่อยู่ :"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.271R), Telerik.Reporting.Drawing.Unit.Cm(6.305R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.429R), Telerik.Reporting.Drawing.Unit.Cm(0.473R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "AngsanaUPC"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "โทรศัพท์ :"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(5.3R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.816R), Telerik.Reporting.Drawing.Unit.Cm(0.503R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "AngsanaUPC"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(5.803R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.816R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "AngsanaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(6.305R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.816R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "AngsanaUPC"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= Fields.Cus_Phone"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = True
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(6.805R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Name = "AngsanaUPC"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox61.StyleName = "Data"
        Me.TextBox61.Value = "ข้อมูลสินทรัพย์ฝากขาย"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.584R), Telerik.Reporting.Drawing.Unit.Cm(7.808R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.926R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Name = "AngsanaUPC"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.StyleName = "Data"
        Me.TextBox57.Value = "= Fields.Prd_Price"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.256R), Telerik.Reporting.Drawing.Unit.Cm(7.808R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.318R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Name = "AngsanaUPC"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox58.StyleName = "Data"
        Me.TextBox58.Value = "มูลค่าสินทรัพย์ :"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(7.305R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.112R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Name = "AngsanaUPC"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "= Fields.Prd_Type+ "" "" + Fields.Prd_Bran + ""  "" + Fields.Prd_Name+""  IMEI ""+ Fi" &
    "elds.Prd_IMEI"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.256R), Telerik.Reporting.Drawing.Unit.Cm(7.305R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.143R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Style.Font.Bold = True
        Me.TextBox60.Style.Font.Name = "AngsanaUPC"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox60.StyleName = "Data"
        Me.TextBox60.Value = "ชื่อสินทรัพย์ :"
        '
        'Txt_Titon2
        '
        Me.Txt_Titon2.CanGrow = True
        Me.Txt_Titon2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(8.308R))
        Me.Txt_Titon2.Name = "Txt_Titon2"
        Me.Txt_Titon2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511R), Telerik.Reporting.Drawing.Unit.Cm(0.697R))
        Me.Txt_Titon2.Style.Color = System.Drawing.Color.Black
        Me.Txt_Titon2.Style.Font.Bold = True
        Me.Txt_Titon2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Titon2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_Titon2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Titon2.StyleName = "Data"
        Me.Txt_Titon2.Value = "**( ผู้ขายฝากได้ดำเนินการไถ่ถอนเรียบร้อยแล้ว )**"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(9.561R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.411R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "= Fields.Day_END"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.071R), Telerik.Reporting.Drawing.Unit.Cm(9.561R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.829R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "= Fields.Level_ID"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.938R), Telerik.Reporting.Drawing.Unit.Cm(9.561R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.162R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= Fields.Day_Start"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(9.005R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.411R), Telerik.Reporting.Drawing.Unit.Cm(0.555R))
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "AngsanaUPC"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = "Caption"
        Me.TextBox54.Value = "วันที่ครบกำหนด"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.071R), Telerik.Reporting.Drawing.Unit.Cm(9.005R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.829R), Telerik.Reporting.Drawing.Unit.Cm(0.555R))
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Name = "AngsanaUPC"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "งวดที่"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.938R), Telerik.Reporting.Drawing.Unit.Cm(9.005R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.162R), Telerik.Reporting.Drawing.Unit.Cm(0.555R))
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Name = "AngsanaUPC"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.StyleName = "Caption"
        Me.TextBox56.Value = "วันที่เริ่ม"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.059R), Telerik.Reporting.Drawing.Unit.Cm(11.056R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.431R), Telerik.Reporting.Drawing.Unit.Cm(0.544R))
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.StyleName = "Data"
        Me.TextBox46.Value = "= Fields.Status"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox47.Format = "{0:N2}"
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.097R), Telerik.Reporting.Drawing.Unit.Cm(11.056R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.962R), Telerik.Reporting.Drawing.Unit.Cm(0.544R))
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.StyleName = "Data"
        Me.TextBox47.Value = "= Fields.Total_Price"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.059R), Telerik.Reporting.Drawing.Unit.Cm(10.5R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.452R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Name = "AngsanaUPC"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.StyleName = "Caption"
        Me.TextBox52.Value = "สถานะ"
        '
        'Lbl_Total_Price_Recive2
        '
        Me.Lbl_Total_Price_Recive2.CanGrow = True
        Me.Lbl_Total_Price_Recive2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.071R), Telerik.Reporting.Drawing.Unit.Cm(10.5R))
        Me.Lbl_Total_Price_Recive2.Name = "Lbl_Total_Price_Recive2"
        Me.Lbl_Total_Price_Recive2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.988R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.Lbl_Total_Price_Recive2.Style.Font.Bold = True
        Me.Lbl_Total_Price_Recive2.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Total_Price_Recive2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Lbl_Total_Price_Recive2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Total_Price_Recive2.StyleName = "Caption"
        Me.Lbl_Total_Price_Recive2.Value = "รวมยอดเงิน"
        '
        'Txt_Sing_Cus2
        '
        Me.Txt_Sing_Cus2.CanGrow = True
        Me.Txt_Sing_Cus2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(12.3R))
        Me.Txt_Sing_Cus2.Name = "Txt_Sing_Cus2"
        Me.Txt_Sing_Cus2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.129R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Sing_Cus2.Style.Font.Bold = True
        Me.Txt_Sing_Cus2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Sing_Cus2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_Sing_Cus2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Sing_Cus2.Style.Visible = True
        Me.Txt_Sing_Cus2.StyleName = "Data"
        Me.Txt_Sing_Cus2.Value = "ผู้รับเงิน"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(12.3R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "AngsanaUPC"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.Visible = True
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = ""
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.136R), Telerik.Reporting.Drawing.Unit.Cm(12.3R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.964R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "AngsanaUPC"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox30.Style.Visible = True
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "ลงชื่อ"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox34.Format = "{0:N2}"
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(12.882R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Name = "AngsanaUPC"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.Visible = True
        Me.TextBox34.StyleName = "Data"
        Me.TextBox34.Value = "= ""( ""+ Fields.EM_Money+"" )"""
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.765R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.705R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Gray
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "พิมพ์"
        '
        'TextBox13
        '
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:s}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.553R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Gray
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.StyleName = "PageInfo"
        Me.TextBox13.Value = "=NOW()"
        '
        'Report2_2_Titon_Lable80
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report2_2_Titon_Lable80"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(80.0R), Telerik.Reporting.Drawing.Unit.Mm(190.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(76.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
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
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Titon2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Total_Price_Recive2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Sing_Cus2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
End Class
