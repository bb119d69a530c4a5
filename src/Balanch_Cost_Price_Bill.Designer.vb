<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Balanch_Cost_Price_Bill
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Balanch_Cost_Price_Bill))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_Ex_Colum = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderReceipt = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Total_Balanch_Persen = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Balanch = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price_Next_vat = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Vat = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price_next = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Discount = New System.Windows.Forms.TextBox()
        Me.txt_Total_Sale = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Cost = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Txt_Status_Bil = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Chk_Ex_Colum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1277, 92)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Txt_Status_Bil)
        Me.GroupBox1.Controls.Add(Me.Chk_Ex_Colum)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1253, 69)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "กรองจากวันที่ ถึงวันที่ ( ตรวจสอบผลกำไร-ใบบริการ )"
        '
        'Chk_Ex_Colum
        '
        Me.Chk_Ex_Colum.Location = New System.Drawing.Point(853, 31)
        Me.Chk_Ex_Colum.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Chk_Ex_Colum.Name = "Chk_Ex_Colum"
        Me.Chk_Ex_Colum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Ex_Colum.Properties.Appearance.Options.UseFont = True
        Me.Chk_Ex_Colum.Properties.Caption = "แสดงคอลัมท์เพิ่มเติม"
        Me.Chk_Ex_Colum.Size = New System.Drawing.Size(159, 21)
        Me.Chk_Ex_Colum.TabIndex = 168
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(598, 33)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl1.TabIndex = 166
        Me.LabelControl1.Text = "สถานะบิลบริการ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(304, 33)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl2.TabIndex = 165
        Me.LabelControl2.Text = "ถึงวันที่"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(15, 33)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl5.TabIndex = 163
        Me.LabelControl5.Text = "วันที่ใบเสร็จ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(100, 30)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(198, 25)
        Me.DateTimePicker1.TabIndex = 162
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(347, 29)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(210, 25)
        Me.DateTimePicker2.TabIndex = 164
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.ListView1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 92)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1277, 537)
        Me.GroupControl3.TabIndex = 94
        Me.GroupControl3.Text = "ผลกำไรจากใบเสร็จรับเงิน"
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader0, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeaderReceipt, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 32)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1273, 503)
        Me.ListView1.TabIndex = 138
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader0
        '
        Me.ColumnHeader0.Text = "*"
        Me.ColumnHeader0.Width = 30
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "สถานะใบบริการ"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "วันที่เข้าบริการ"
        Me.ColumnHeader2.Width = 160
        '
        'ColumnHeaderReceipt
        '
        Me.ColumnHeaderReceipt.Text = "วันที่ใบเสร็จ/รับเครื่องกลับ"
        Me.ColumnHeaderReceipt.Width = 180
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เลขที่บิลบริการ"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 160
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "  ชื่อลูกค้า"
        Me.ColumnHeader4.Width = 140
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ยี่ห้อ ชื่อ-รุ่นสินค้า"
        Me.ColumnHeader5.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "สีตัวสินค้า"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Serial Number "
        Me.ColumnHeader7.Width = 120
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "IMEI / Part Number "
        Me.ColumnHeader8.Width = 120
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "อาการเสีย"
        Me.ColumnHeader9.Width = 120
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "หมายเหตุเพิ่มเติม"
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ราคาต้นทุน"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 120
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ราคาขาย"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 120
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "ส่วนลด"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "ราคาขายสุทธิ"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 120
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "ภาษีมูลค่าเพิ่ม"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 120
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader16.Width = 140
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "ผลกำไร"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader17.Width = 120
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "ผลกำไร (%)"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 120
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Balanch_Persen, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Balanch, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Price_Next_vat, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Vat, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Price_next, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Discount, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_Total_Sale, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Price, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Cost, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2, 4, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 477)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.75!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.25!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1273, 58)
        Me.TableLayoutPanel1.TabIndex = 139
        '
        'Txt_Total_Balanch_Persen
        '
        Me.Txt_Total_Balanch_Persen.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Balanch_Persen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Balanch_Persen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Balanch_Persen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Balanch_Persen.ForeColor = System.Drawing.Color.Green
        Me.Txt_Total_Balanch_Persen.Location = New System.Drawing.Point(1019, 2)
        Me.Txt_Total_Balanch_Persen.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Balanch_Persen.Name = "Txt_Total_Balanch_Persen"
        Me.Txt_Total_Balanch_Persen.ReadOnly = True
        Me.Txt_Total_Balanch_Persen.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Balanch_Persen.TabIndex = 147
        Me.Txt_Total_Balanch_Persen.Text = "0.00"
        Me.Txt_Total_Balanch_Persen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(130, 33)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(121, 18)
        Me.TextBox5.TabIndex = 145
        Me.TextBox5.Text = "รวมต้นทุน"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Balanch
        '
        Me.Txt_Total_Balanch.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Balanch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Balanch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Balanch.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Balanch.ForeColor = System.Drawing.Color.Green
        Me.Txt_Total_Balanch.Location = New System.Drawing.Point(892, 2)
        Me.Txt_Total_Balanch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Balanch.Name = "Txt_Total_Balanch"
        Me.Txt_Total_Balanch.ReadOnly = True
        Me.Txt_Total_Balanch.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Balanch.TabIndex = 146
        Me.Txt_Total_Balanch.Text = "0.00"
        Me.Txt_Total_Balanch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(1019, 33)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(121, 18)
        Me.TextBox6.TabIndex = 146
        Me.TextBox6.Text = "รวมผลกำไร (%)"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Price_Next_vat
        '
        Me.Txt_Total_Price_Next_vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price_Next_vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Price_Next_vat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Price_Next_vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price_Next_vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price_Next_vat.Location = New System.Drawing.Point(765, 2)
        Me.Txt_Total_Price_Next_vat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Price_Next_vat.Name = "Txt_Total_Price_Next_vat"
        Me.Txt_Total_Price_Next_vat.ReadOnly = True
        Me.Txt_Total_Price_Next_vat.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Price_Next_vat.TabIndex = 145
        Me.Txt_Total_Price_Next_vat.Text = "0.00"
        Me.Txt_Total_Price_Next_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(765, 33)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(121, 18)
        Me.TextBox4.TabIndex = 144
        Me.TextBox4.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Vat
        '
        Me.Txt_Total_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Vat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Vat.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Vat.Location = New System.Drawing.Point(638, 2)
        Me.Txt_Total_Vat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Vat.Name = "Txt_Total_Vat"
        Me.Txt_Total_Vat.ReadOnly = True
        Me.Txt_Total_Vat.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Vat.TabIndex = 144
        Me.Txt_Total_Vat.Text = "0.00"
        Me.Txt_Total_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(892, 33)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(121, 18)
        Me.TextBox7.TabIndex = 147
        Me.TextBox7.Text = "รวมผลกำไร"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Price_next
        '
        Me.Txt_Total_Price_next.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price_next.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Price_next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Price_next.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price_next.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Price_next.Location = New System.Drawing.Point(511, 2)
        Me.Txt_Total_Price_next.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Price_next.Name = "Txt_Total_Price_next"
        Me.Txt_Total_Price_next.ReadOnly = True
        Me.Txt_Total_Price_next.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Price_next.TabIndex = 143
        Me.Txt_Total_Price_next.Text = "0.00"
        Me.Txt_Total_Price_next.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(638, 33)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(121, 18)
        Me.TextBox3.TabIndex = 143
        Me.TextBox3.Text = "ภาษีมูลค่าเพิ่ม"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Discount
        '
        Me.Txt_Total_Discount.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Discount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Discount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Discount.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Discount.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Discount.Location = New System.Drawing.Point(384, 2)
        Me.Txt_Total_Discount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Discount.Name = "Txt_Total_Discount"
        Me.Txt_Total_Discount.ReadOnly = True
        Me.Txt_Total_Discount.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Discount.TabIndex = 142
        Me.Txt_Total_Discount.Text = "0.00"
        Me.Txt_Total_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Total_Sale
        '
        Me.txt_Total_Sale.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Total_Sale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Total_Sale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Total_Sale.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Total_Sale.Location = New System.Drawing.Point(257, 33)
        Me.txt_Total_Sale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Total_Sale.Name = "txt_Total_Sale"
        Me.txt_Total_Sale.ReadOnly = True
        Me.txt_Total_Sale.Size = New System.Drawing.Size(121, 18)
        Me.txt_Total_Sale.TabIndex = 140
        Me.txt_Total_Sale.Text = "รวมราคาขาย"
        Me.txt_Total_Sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Price.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price.Location = New System.Drawing.Point(257, 2)
        Me.Txt_Total_Price.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Price.TabIndex = 141
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(384, 33)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(121, 18)
        Me.TextBox1.TabIndex = 141
        Me.TextBox1.Text = "รวมส่วนลด"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Cost
        '
        Me.Txt_Total_Cost.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Cost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Cost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Cost.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Cost.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Cost.Location = New System.Drawing.Point(130, 2)
        Me.Txt_Total_Cost.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Cost.Name = "Txt_Total_Cost"
        Me.Txt_Total_Cost.ReadOnly = True
        Me.Txt_Total_Cost.Size = New System.Drawing.Size(121, 20)
        Me.Txt_Total_Cost.TabIndex = 140
        Me.Txt_Total_Cost.Text = "0.00"
        Me.Txt_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(511, 33)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(121, 18)
        Me.TextBox2.TabIndex = 142
        Me.TextBox2.Text = "รวมราคาขายสุทธิ"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Status_Bil
        '
        Me.Txt_Status_Bil.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Txt_Status_Bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status_Bil.Location = New System.Drawing.Point(699, 28)
        Me.Txt_Status_Bil.Name = "Txt_Status_Bil"
        Me.Txt_Status_Bil.ReadOnly = True
        Me.Txt_Status_Bil.Size = New System.Drawing.Size(137, 26)
        Me.Txt_Status_Bil.TabIndex = 169
        Me.Txt_Status_Bil.Text = "รับสินค้ากลับแล้ว"
        '
        'Balanch_Cost_Price_Bill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1277, 629)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Balanch_Cost_Price_Bill.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Balanch_Cost_Price_Bill"
        Me.Text = "ผลกำไร-ใบบริการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Chk_Ex_Colum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader0 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents Chk_Ex_Colum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents txt_Total_Sale As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Txt_Total_Balanch_Persen As TextBox
    Friend WithEvents Txt_Total_Balanch As TextBox
    Friend WithEvents Txt_Total_Price_Next_vat As TextBox
    Friend WithEvents Txt_Total_Vat As TextBox
    Friend WithEvents Txt_Total_Price_next As TextBox
    Friend WithEvents Txt_Total_Discount As TextBox
    Friend WithEvents Txt_Total_Price As TextBox
    Friend WithEvents Txt_Total_Cost As TextBox
    Friend WithEvents ColumnHeaderReceipt As ColumnHeader
    Friend WithEvents Txt_Status_Bil As TextBox
End Class
