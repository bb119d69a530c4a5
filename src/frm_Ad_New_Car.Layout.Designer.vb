Partial Class frm_Ad_New_Car
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Ad_New_Car))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Status = New System.Windows.Forms.ComboBox()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1_Car_Status = New System.Windows.Forms.GroupBox()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_Status = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Price_Status = New System.Windows.Forms.TextBox()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Car_Type_Fuel = New System.Windows.Forms.ComboBox()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_TWeight = New System.Windows.Forms.TextBox()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_Weight = New System.Windows.Forms.TextBox()
        Me.Btn_Ad_customer = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_New_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_New_Phone = New System.Windows.Forms.TextBox()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_New_Add2 = New System.Windows.Forms.TextBox()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_New_Add1 = New System.Windows.Forms.TextBox()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_New_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_New_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Car_New_Year = New System.Windows.Forms.ComboBox()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.Comb_Car_New_Color = New System.Windows.Forms.ComboBox()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.Comb_Car_New_Model = New System.Windows.Forms.ComboBox()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Comb_Car_New_Brand = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_New_EngNo = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_New_Vin = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_New_RegNo = New System.Windows.Forms.TextBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel_Transport = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Persen_Recive = New System.Windows.Forms.TextBox()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Persen_Sen = New System.Windows.Forms.TextBox()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Car_Year = New System.Windows.Forms.ComboBox()
        Me.Comb_Car_Color = New System.Windows.Forms.ComboBox()
        Me.Comb_Car_Model = New System.Windows.Forms.ComboBox()
        Me.Comb_Car_Brand = New System.Windows.Forms.ComboBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_EngNo = New System.Windows.Forms.TextBox()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_Vin = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_RegNo = New System.Windows.Forms.TextBox()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Point = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Address2 = New System.Windows.Forms.TextBox()
        Me.txt_Cus_Tax_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_Cus_Email = New System.Windows.Forms.TextBox()
        Me.txt_Cus_Phone = New System.Windows.Forms.TextBox()
        Me.txt_Cus_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Name_Last = New System.Windows.Forms.TextBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Update = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox1_Car_Status.SuspendLayout()
        CType(Me.txt_Cus_New_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Car_New_Vin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.Panel_Transport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Transport.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.txt_Car_Vin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(948, 394)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(940, 361)
        Me.XtraTabPage1.Text = " ข้อมูลทั่วไป"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Txt_Status)
        Me.GroupControl1.Controls.Add(Me.LabelControl63)
        Me.GroupControl1.Controls.Add(Me.GroupBox1_Car_Status)
        Me.GroupControl1.Controls.Add(Me.LabelControl62)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.LabelControl61)
        Me.GroupControl1.Controls.Add(Me.LabelControl59)
        Me.GroupControl1.Controls.Add(Me.Comb_Car_Type_Fuel)
        Me.GroupControl1.Controls.Add(Me.LabelControl60)
        Me.GroupControl1.Controls.Add(Me.LabelControl57)
        Me.GroupControl1.Controls.Add(Me.LabelControl58)
        Me.GroupControl1.Controls.Add(Me.txt_Car_TWeight)
        Me.GroupControl1.Controls.Add(Me.LabelControl56)
        Me.GroupControl1.Controls.Add(Me.LabelControl55)
        Me.GroupControl1.Controls.Add(Me.txt_Car_Weight)
        Me.GroupControl1.Controls.Add(Me.Btn_Ad_customer)
        Me.GroupControl1.Controls.Add(Me.LabelControl50)
        Me.GroupControl1.Controls.Add(Me.txt_Car_New_Remark)
        Me.GroupControl1.Controls.Add(Me.LabelControl47)
        Me.GroupControl1.Controls.Add(Me.LabelControl48)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_New_Phone)
        Me.GroupControl1.Controls.Add(Me.LabelControl43)
        Me.GroupControl1.Controls.Add(Me.LabelControl46)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_New_Add2)
        Me.GroupControl1.Controls.Add(Me.LabelControl45)
        Me.GroupControl1.Controls.Add(Me.LabelControl44)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_New_Add1)
        Me.GroupControl1.Controls.Add(Me.LabelControl41)
        Me.GroupControl1.Controls.Add(Me.LabelControl42)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_New_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl39)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_New_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl40)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.Comb_Car_New_Year)
        Me.GroupControl1.Controls.Add(Me.CheckButton3)
        Me.GroupControl1.Controls.Add(Me.Comb_Car_New_Color)
        Me.GroupControl1.Controls.Add(Me.CheckButton2)
        Me.GroupControl1.Controls.Add(Me.Comb_Car_New_Model)
        Me.GroupControl1.Controls.Add(Me.CheckButton1)
        Me.GroupControl1.Controls.Add(Me.Comb_Car_New_Brand)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_Car_New_EngNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txt_Car_New_Vin)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Car_New_RegNo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(940, 361)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "เพิ่มข้อมูลรถยนต์"
        '
        'Txt_Status
        '
        Me.Txt_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status.FormattingEnabled = True
        Me.Txt_Status.Items.AddRange(New Object() {"ทำงาน", "ลาออก"})
        Me.Txt_Status.Location = New System.Drawing.Point(650, 220)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(249, 25)
        Me.Txt_Status.TabIndex = 108
        Me.Txt_Status.Text = "เปิดใช้งาน"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseForeColor = True
        Me.LabelControl63.Location = New System.Drawing.Point(501, 224)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(122, 16)
        Me.LabelControl63.TabIndex = 109
        Me.LabelControl63.Text = "สถานะของตัวรถยนต์"
        '
        'GroupBox1_Car_Status
        '
        Me.GroupBox1_Car_Status.Controls.Add(Me.LabelControl65)
        Me.GroupBox1_Car_Status.Controls.Add(Me.LabelControl64)
        Me.GroupBox1_Car_Status.Controls.Add(Me.DateTimePicker2_Status)
        Me.GroupBox1_Car_Status.Controls.Add(Me.Txt_Price_Status)
        Me.GroupBox1_Car_Status.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1_Car_Status.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1_Car_Status.Location = New System.Drawing.Point(501, 248)
        Me.GroupBox1_Car_Status.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1_Car_Status.Name = "GroupBox1_Car_Status"
        Me.GroupBox1_Car_Status.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1_Car_Status.Size = New System.Drawing.Size(427, 95)
        Me.GroupBox1_Car_Status.TabIndex = 115
        Me.GroupBox1_Car_Status.TabStop = False
        Me.GroupBox1_Car_Status.Text = "สถานะของตัวรถ"
        Me.GroupBox1_Car_Status.Visible = False
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Location = New System.Drawing.Point(28, 50)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl65.TabIndex = 116
        Me.LabelControl65.Text = "มูลค่าของสถานะ"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Location = New System.Drawing.Point(51, 26)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl64.TabIndex = 115
        Me.LabelControl64.Text = "วันที่ของสถานะ"
        '
        'DateTimePicker2_Status
        '
        Me.DateTimePicker2_Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_Status.Location = New System.Drawing.Point(149, 21)
        Me.DateTimePicker2_Status.Name = "DateTimePicker2_Status"
        Me.DateTimePicker2_Status.Size = New System.Drawing.Size(249, 23)
        Me.DateTimePicker2_Status.TabIndex = 114
        '
        'Txt_Price_Status
        '
        Me.Txt_Price_Status.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price_Status.Location = New System.Drawing.Point(148, 48)
        Me.Txt_Price_Status.Name = "Txt_Price_Status"
        Me.Txt_Price_Status.Size = New System.Drawing.Size(250, 24)
        Me.Txt_Price_Status.TabIndex = 79
        Me.Txt_Price_Status.Text = "0"
        Me.Txt_Price_Status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Location = New System.Drawing.Point(121, 326)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl62.TabIndex = 114
        Me.LabelControl62.Text = ".  .  .  .  ."
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(179, 323)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(235, 23)
        Me.DateTimePicker1.TabIndex = 113
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Location = New System.Drawing.Point(13, 325)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl61.TabIndex = 87
        Me.LabelControl61.Text = "วันที่จดทะเบียน"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Location = New System.Drawing.Point(117, 296)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl59.TabIndex = 86
        Me.LabelControl59.Text = ".  .  .  .  ."
        '
        'Comb_Car_Type_Fuel
        '
        Me.Comb_Car_Type_Fuel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_Type_Fuel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_Type_Fuel.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_Type_Fuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_Type_Fuel.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_Type_Fuel.FormattingEnabled = True
        Me.Comb_Car_Type_Fuel.Location = New System.Drawing.Point(179, 294)
        Me.Comb_Car_Type_Fuel.Name = "Comb_Car_Type_Fuel"
        Me.Comb_Car_Type_Fuel.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_Type_Fuel.TabIndex = 10
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Location = New System.Drawing.Point(13, 295)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl60.TabIndex = 84
        Me.LabelControl60.Text = "เชื้อเพลิงที่ใช้"
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Location = New System.Drawing.Point(78, 270)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl57.TabIndex = 83
        Me.LabelControl57.Text = ".  .  .  .  .  .  .  ."
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Location = New System.Drawing.Point(13, 268)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl58.TabIndex = 82
        Me.LabelControl58.Text = "น้ำหนักรวม"
        '
        'txt_Car_TWeight
        '
        Me.txt_Car_TWeight.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_TWeight.Location = New System.Drawing.Point(179, 268)
        Me.txt_Car_TWeight.Name = "txt_Car_TWeight"
        Me.txt_Car_TWeight.Size = New System.Drawing.Size(234, 23)
        Me.txt_Car_TWeight.TabIndex = 9
        Me.txt_Car_TWeight.Text = "0.00"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Location = New System.Drawing.Point(78, 242)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl56.TabIndex = 80
        Me.LabelControl56.Text = ".  .  .  .  .  .  .  ."
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Location = New System.Drawing.Point(13, 240)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl55.TabIndex = 79
        Me.LabelControl55.Text = "น้ำหนักรถ"
        '
        'txt_Car_Weight
        '
        Me.txt_Car_Weight.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_Weight.Location = New System.Drawing.Point(179, 240)
        Me.txt_Car_Weight.Name = "txt_Car_Weight"
        Me.txt_Car_Weight.Size = New System.Drawing.Size(234, 23)
        Me.txt_Car_Weight.TabIndex = 8
        Me.txt_Car_Weight.Text = "0.00"
        '
        'Btn_Ad_customer
        '
        Me.Btn_Ad_customer.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_customer.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_customer.Appearance.Options.UseFont = True
        Me.Btn_Ad_customer.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_customer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad_customer.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.Btn_Ad_customer.Location = New System.Drawing.Point(835, 30)
        Me.Btn_Ad_customer.Name = "Btn_Ad_customer"
        Me.Btn_Ad_customer.Size = New System.Drawing.Size(64, 24)
        Me.Btn_Ad_customer.TabIndex = 77
        Me.Btn_Ad_customer.Text = "ค้นหา"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Location = New System.Drawing.Point(501, 188)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl50.TabIndex = 76
        Me.LabelControl50.Text = "หมายเหตุ การ์ดรถยนต์"
        '
        'txt_Car_New_Remark
        '
        Me.txt_Car_New_Remark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_New_Remark.Location = New System.Drawing.Point(650, 184)
        Me.txt_Car_New_Remark.Name = "txt_Car_New_Remark"
        Me.txt_Car_New_Remark.Size = New System.Drawing.Size(250, 23)
        Me.txt_Car_New_Remark.TabIndex = 75
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Location = New System.Drawing.Point(563, 158)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl47.TabIndex = 74
        Me.LabelControl47.Text = ".  .  .  .  .  .  ."
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Location = New System.Drawing.Point(501, 158)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl48.TabIndex = 73
        Me.LabelControl48.Text = "เบอร์โทร"
        '
        'txt_Cus_New_Phone
        '
        Me.txt_Cus_New_Phone.Enabled = False
        Me.txt_Cus_New_Phone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_New_Phone.Location = New System.Drawing.Point(650, 153)
        Me.txt_Cus_New_Phone.Name = "txt_Cus_New_Phone"
        Me.txt_Cus_New_Phone.Size = New System.Drawing.Size(250, 23)
        Me.txt_Cus_New_Phone.TabIndex = 72
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Location = New System.Drawing.Point(587, 125)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl43.TabIndex = 71
        Me.LabelControl43.Text = ".  .  .  .  ."
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Location = New System.Drawing.Point(499, 125)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl46.TabIndex = 70
        Me.LabelControl46.Text = "ที่อยู่ ลูกค้า 2"
        '
        'txt_Cus_New_Add2
        '
        Me.txt_Cus_New_Add2.Enabled = False
        Me.txt_Cus_New_Add2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_New_Add2.Location = New System.Drawing.Point(650, 121)
        Me.txt_Cus_New_Add2.Name = "txt_Cus_New_Add2"
        Me.txt_Cus_New_Add2.Size = New System.Drawing.Size(250, 23)
        Me.txt_Cus_New_Add2.TabIndex = 69
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Location = New System.Drawing.Point(585, 93)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl45.TabIndex = 68
        Me.LabelControl45.Text = ".  .  .  .  . "
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Location = New System.Drawing.Point(499, 92)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl44.TabIndex = 66
        Me.LabelControl44.Text = "ที่อยู่ ลูกค้า 1"
        '
        'txt_Cus_New_Add1
        '
        Me.txt_Cus_New_Add1.Enabled = False
        Me.txt_Cus_New_Add1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_New_Add1.Location = New System.Drawing.Point(650, 91)
        Me.txt_Cus_New_Add1.Name = "txt_Cus_New_Add1"
        Me.txt_Cus_New_Add1.Size = New System.Drawing.Size(250, 23)
        Me.txt_Cus_New_Add1.TabIndex = 65
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Location = New System.Drawing.Point(614, 63)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl41.TabIndex = 64
        Me.LabelControl41.Text = ".  .  ."
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Location = New System.Drawing.Point(499, 62)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl42.TabIndex = 63
        Me.LabelControl42.Text = "ชื่อ นามสกุล ลูกค้า"
        '
        'txt_Cus_New_Name
        '
        Me.txt_Cus_New_Name.Enabled = False
        Me.txt_Cus_New_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_New_Name.Location = New System.Drawing.Point(650, 60)
        Me.txt_Cus_New_Name.Name = "txt_Cus_New_Name"
        Me.txt_Cus_New_Name.Size = New System.Drawing.Size(250, 23)
        Me.txt_Cus_New_Name.TabIndex = 62
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Location = New System.Drawing.Point(573, 36)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl39.TabIndex = 61
        Me.LabelControl39.Text = ".  .  .  .  .  ."
        '
        'txt_Cus_New_ID
        '
        Me.txt_Cus_New_ID.Location = New System.Drawing.Point(650, 31)
        Me.txt_Cus_New_ID.Name = "txt_Cus_New_ID"
        Me.txt_Cus_New_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_New_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Cus_New_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Cus_New_ID.Size = New System.Drawing.Size(180, 22)
        Me.txt_Cus_New_ID.TabIndex = 11
        Me.txt_Cus_New_ID.ToolTip = "ค้นหาข้อมูลลูกค้า"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Location = New System.Drawing.Point(500, 37)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl40.TabIndex = 59
        Me.LabelControl40.Text = "รหัสลูกค้า"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(147, 36)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl12.TabIndex = 58
        Me.LabelControl12.Text = ".  ."
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(150, 125)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl11.TabIndex = 57
        Me.LabelControl11.Text = ".  ."
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(136, 63)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl10.TabIndex = 56
        Me.LabelControl10.Text = ".  .  ."
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(77, 183)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl9.TabIndex = 55
        Me.LabelControl9.Text = ".  .  .  .  .  .  .  ."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(117, 213)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = ".  .  .  .  ."
        '
        'Comb_Car_New_Year
        '
        Me.Comb_Car_New_Year.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_New_Year.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_New_Year.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_New_Year.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_New_Year.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_New_Year.FormattingEnabled = True
        Me.Comb_Car_New_Year.Location = New System.Drawing.Point(179, 211)
        Me.Comb_Car_New_Year.Name = "Comb_Car_New_Year"
        Me.Comb_Car_New_Year.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_New_Year.TabIndex = 7
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.Location = New System.Drawing.Point(419, 184)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(23, 16)
        Me.CheckButton3.TabIndex = 52
        Me.CheckButton3.Text = "..."
        '
        'Comb_Car_New_Color
        '
        Me.Comb_Car_New_Color.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_New_Color.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_New_Color.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_New_Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_New_Color.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_New_Color.FormattingEnabled = True
        Me.Comb_Car_New_Color.Location = New System.Drawing.Point(179, 181)
        Me.Comb_Car_New_Color.Name = "Comb_Car_New_Color"
        Me.Comb_Car_New_Color.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_New_Color.TabIndex = 6
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.Location = New System.Drawing.Point(419, 154)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(23, 16)
        Me.CheckButton2.TabIndex = 50
        Me.CheckButton2.Text = "..."
        '
        'Comb_Car_New_Model
        '
        Me.Comb_Car_New_Model.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_New_Model.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_New_Model.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_New_Model.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_New_Model.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_New_Model.FormattingEnabled = True
        Me.Comb_Car_New_Model.Location = New System.Drawing.Point(179, 151)
        Me.Comb_Car_New_Model.Name = "Comb_Car_New_Model"
        Me.Comb_Car_New_Model.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_New_Model.TabIndex = 5
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Location = New System.Drawing.Point(419, 124)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(23, 16)
        Me.CheckButton1.TabIndex = 48
        Me.CheckButton1.Text = "..."
        '
        'Comb_Car_New_Brand
        '
        Me.Comb_Car_New_Brand.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_New_Brand.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_New_Brand.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_New_Brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_New_Brand.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_New_Brand.FormattingEnabled = True
        Me.Comb_Car_New_Brand.Location = New System.Drawing.Point(179, 120)
        Me.Comb_Car_New_Brand.Name = "Comb_Car_New_Brand"
        Me.Comb_Car_New_Brand.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_New_Brand.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(13, 62)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl4.TabIndex = 24
        Me.LabelControl4.Text = "หมายเลขเครื่องยนต์"
        '
        'txt_Car_New_EngNo
        '
        Me.txt_Car_New_EngNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_New_EngNo.Location = New System.Drawing.Point(179, 60)
        Me.txt_Car_New_EngNo.Name = "txt_Car_New_EngNo"
        Me.txt_Car_New_EngNo.Size = New System.Drawing.Size(234, 23)
        Me.txt_Car_New_EngNo.TabIndex = 2
        Me.txt_Car_New_EngNo.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(13, 212)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "ปี ที่ผลิตรถยนต์"
        '
        'txt_Car_New_Vin
        '
        Me.txt_Car_New_Vin.Location = New System.Drawing.Point(179, 32)
        Me.txt_Car_New_Vin.Name = "txt_Car_New_Vin"
        Me.txt_Car_New_Vin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_New_Vin.Properties.Appearance.Options.UseFont = True
        Me.txt_Car_New_Vin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Car_New_Vin.Size = New System.Drawing.Size(234, 22)
        Me.txt_Car_New_Vin.TabIndex = 1
        Me.txt_Car_New_Vin.ToolTip = "ประวัติรถยนต์"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(13, 183)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "สี รถยนต์"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(13, 156)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(136, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "ชื่อแบบรถ หรือ รุ่นรถยนต์"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(13, 125)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "ผู้ผลิต  ( ยี่ห้อรถยนต์ )"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(13, 93)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "หมายเลขทะเบียนรถยนต์"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(13, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(116, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "หมายเลขตัวถังรถยนต์"
        '
        'txt_Car_New_RegNo
        '
        Me.txt_Car_New_RegNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_New_RegNo.Location = New System.Drawing.Point(179, 89)
        Me.txt_Car_New_RegNo.Name = "txt_Car_New_RegNo"
        Me.txt_Car_New_RegNo.Size = New System.Drawing.Size(234, 23)
        Me.txt_Car_New_RegNo.TabIndex = 3
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(940, 361)
        Me.XtraTabPage2.Text = " ข้อมูลรถยนต์"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Panel_Transport)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.LabelControl24)
        Me.GroupControl3.Controls.Add(Me.LabelControl25)
        Me.GroupControl3.Controls.Add(Me.Comb_Car_Year)
        Me.GroupControl3.Controls.Add(Me.Comb_Car_Color)
        Me.GroupControl3.Controls.Add(Me.Comb_Car_Model)
        Me.GroupControl3.Controls.Add(Me.Comb_Car_Brand)
        Me.GroupControl3.Controls.Add(Me.LabelControl26)
        Me.GroupControl3.Controls.Add(Me.txt_Car_EngNo)
        Me.GroupControl3.Controls.Add(Me.LabelControl27)
        Me.GroupControl3.Controls.Add(Me.txt_Car_Vin)
        Me.GroupControl3.Controls.Add(Me.LabelControl28)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.LabelControl30)
        Me.GroupControl3.Controls.Add(Me.LabelControl31)
        Me.GroupControl3.Controls.Add(Me.LabelControl32)
        Me.GroupControl3.Controls.Add(Me.txt_Car_RegNo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(940, 361)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "ข้อมูลรถยนต์"
        '
        'Panel_Transport
        '
        Me.Panel_Transport.Controls.Add(Me.GroupBox4)
        Me.Panel_Transport.Controls.Add(Me.LabelControl54)
        Me.Panel_Transport.Location = New System.Drawing.Point(435, 32)
        Me.Panel_Transport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel_Transport.Name = "Panel_Transport"
        Me.Panel_Transport.Size = New System.Drawing.Size(493, 148)
        Me.Panel_Transport.TabIndex = 110
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelControl49)
        Me.GroupBox4.Controls.Add(Me.LabelControl51)
        Me.GroupBox4.Controls.Add(Me.LabelControl52)
        Me.GroupBox4.Controls.Add(Me.Txt_Persen_Recive)
        Me.GroupBox4.Controls.Add(Me.LabelControl53)
        Me.GroupBox4.Controls.Add(Me.Txt_Persen_Sen)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Red
        Me.GroupBox4.Location = New System.Drawing.Point(100, 35)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(298, 92)
        Me.GroupBox4.TabIndex = 99
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "การคิดเปอร์เซ็นจาก ประเภทรถที่ใช้เดินทาง"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.Location = New System.Drawing.Point(253, 58)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl49.TabIndex = 91
        Me.LabelControl49.Text = "%"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.Location = New System.Drawing.Point(253, 25)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl51.TabIndex = 90
        Me.LabelControl51.Text = "%"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseForeColor = True
        Me.LabelControl52.Location = New System.Drawing.Point(40, 58)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl52.TabIndex = 89
        Me.LabelControl52.Text = "การเดินรถ ( รับสินค้า ) x"
        '
        'Txt_Persen_Recive
        '
        Me.Txt_Persen_Recive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Persen_Recive.ForeColor = System.Drawing.Color.Red
        Me.Txt_Persen_Recive.Location = New System.Drawing.Point(189, 56)
        Me.Txt_Persen_Recive.Name = "Txt_Persen_Recive"
        Me.Txt_Persen_Recive.Size = New System.Drawing.Size(57, 23)
        Me.Txt_Persen_Recive.TabIndex = 88
        Me.Txt_Persen_Recive.Text = "1.00"
        Me.Txt_Persen_Recive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Location = New System.Drawing.Point(40, 25)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl53.TabIndex = 87
        Me.LabelControl53.Text = "การเดินรถ ( ส่งสินค้า ) x"
        '
        'Txt_Persen_Sen
        '
        Me.Txt_Persen_Sen.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Persen_Sen.ForeColor = System.Drawing.Color.Red
        Me.Txt_Persen_Sen.Location = New System.Drawing.Point(189, 22)
        Me.Txt_Persen_Sen.Name = "Txt_Persen_Sen"
        Me.Txt_Persen_Sen.Size = New System.Drawing.Size(57, 23)
        Me.Txt_Persen_Sen.TabIndex = 58
        Me.Txt_Persen_Sen.Text = "1.00"
        Me.Txt_Persen_Sen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.DeepPink
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseForeColor = True
        Me.LabelControl54.Location = New System.Drawing.Point(100, 4)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(278, 27)
        Me.LabelControl54.TabIndex = 109
        Me.LabelControl54.Text = "กรณีใช้งานฟังชั่น เดินรถรับส่งสินค้า"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(137, 36)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl21.TabIndex = 58
        Me.LabelControl21.Text = ".  ."
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(140, 125)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl22.TabIndex = 57
        Me.LabelControl22.Text = ".  ."
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(125, 63)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl23.TabIndex = 56
        Me.LabelControl23.Text = ".  .  ."
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(69, 183)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl24.TabIndex = 55
        Me.LabelControl24.Text = ".  .  .  .  .  .  .  ."
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(108, 214)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl25.TabIndex = 54
        Me.LabelControl25.Text = ".  .  .  .  ."
        '
        'Comb_Car_Year
        '
        Me.Comb_Car_Year.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_Year.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_Year.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_Year.Enabled = False
        Me.Comb_Car_Year.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_Year.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_Year.FormattingEnabled = True
        Me.Comb_Car_Year.Location = New System.Drawing.Point(170, 212)
        Me.Comb_Car_Year.Name = "Comb_Car_Year"
        Me.Comb_Car_Year.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_Year.TabIndex = 53
        '
        'Comb_Car_Color
        '
        Me.Comb_Car_Color.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_Color.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_Color.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_Color.Enabled = False
        Me.Comb_Car_Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_Color.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_Color.FormattingEnabled = True
        Me.Comb_Car_Color.Location = New System.Drawing.Point(170, 181)
        Me.Comb_Car_Color.Name = "Comb_Car_Color"
        Me.Comb_Car_Color.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_Color.TabIndex = 51
        '
        'Comb_Car_Model
        '
        Me.Comb_Car_Model.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_Model.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_Model.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_Model.Enabled = False
        Me.Comb_Car_Model.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_Model.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_Model.FormattingEnabled = True
        Me.Comb_Car_Model.Location = New System.Drawing.Point(170, 151)
        Me.Comb_Car_Model.Name = "Comb_Car_Model"
        Me.Comb_Car_Model.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_Model.TabIndex = 49
        '
        'Comb_Car_Brand
        '
        Me.Comb_Car_Brand.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Car_Brand.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Car_Brand.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_Car_Brand.Enabled = False
        Me.Comb_Car_Brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Car_Brand.ForeColor = System.Drawing.Color.Black
        Me.Comb_Car_Brand.FormattingEnabled = True
        Me.Comb_Car_Brand.Location = New System.Drawing.Point(170, 120)
        Me.Comb_Car_Brand.Name = "Comb_Car_Brand"
        Me.Comb_Car_Brand.Size = New System.Drawing.Size(234, 24)
        Me.Comb_Car_Brand.TabIndex = 47
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(13, 62)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl26.TabIndex = 24
        Me.LabelControl26.Text = "หมายเลขเครื่องยนต์"
        '
        'txt_Car_EngNo
        '
        Me.txt_Car_EngNo.Enabled = False
        Me.txt_Car_EngNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_EngNo.Location = New System.Drawing.Point(170, 60)
        Me.txt_Car_EngNo.Name = "txt_Car_EngNo"
        Me.txt_Car_EngNo.Size = New System.Drawing.Size(234, 23)
        Me.txt_Car_EngNo.TabIndex = 22
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(13, 213)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl27.TabIndex = 21
        Me.LabelControl27.Text = "ปี ที่ผลิตรถยนต์"
        '
        'txt_Car_Vin
        '
        Me.txt_Car_Vin.Enabled = False
        Me.txt_Car_Vin.Location = New System.Drawing.Point(170, 32)
        Me.txt_Car_Vin.Name = "txt_Car_Vin"
        Me.txt_Car_Vin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_Vin.Properties.Appearance.Options.UseFont = True
        Me.txt_Car_Vin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Car_Vin.Size = New System.Drawing.Size(234, 22)
        Me.txt_Car_Vin.TabIndex = 18
        Me.txt_Car_Vin.ToolTip = "Auto number"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(13, 183)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl28.TabIndex = 14
        Me.LabelControl28.Text = "สี รถยนต์"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(13, 156)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(136, 16)
        Me.LabelControl29.TabIndex = 13
        Me.LabelControl29.Text = "ชื่อแบบรถ หรือ รุ่นรถยนต์"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(13, 125)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl30.TabIndex = 12
        Me.LabelControl30.Text = "ผู้ผลิต  ( ยี่ห้อรถยนต์ )"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(13, 93)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl31.TabIndex = 2
        Me.LabelControl31.Text = "หมายเลขทะเบียนรถยนต์"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(13, 36)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(116, 16)
        Me.LabelControl32.TabIndex = 1
        Me.LabelControl32.Text = "หมายเลขตัวถังรถยนต์"
        '
        'txt_Car_RegNo
        '
        Me.txt_Car_RegNo.Enabled = False
        Me.txt_Car_RegNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Car_RegNo.Location = New System.Drawing.Point(170, 89)
        Me.txt_Car_RegNo.Name = "txt_Car_RegNo"
        Me.txt_Car_RegNo.Size = New System.Drawing.Size(234, 23)
        Me.txt_Car_RegNo.TabIndex = 7
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage3.ImageOptions.Image = CType(resources.GetObject("XtraTabPage3.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(940, 361)
        Me.XtraTabPage3.Text = " ข้อมูลลูกค้า"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl38)
        Me.GroupControl2.Controls.Add(Me.LabelControl37)
        Me.GroupControl2.Controls.Add(Me.LabelControl36)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.LabelControl33)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Point)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Address2)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Tax_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_ID)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Email)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Phone)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Address)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Name_Last)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(940, 361)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "ข้อมูลลูกค้า"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(119, 231)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl38.TabIndex = 64
        Me.LabelControl38.Text = ".  ."
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(107, 201)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl37.TabIndex = 63
        Me.LabelControl37.Text = ".  .  ."
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(67, 172)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl36.TabIndex = 62
        Me.LabelControl36.Text = ".  .  .  .  .  ."
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(105, 116)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl35.TabIndex = 61
        Me.LabelControl35.Text = ".  .  ."
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(91, 89)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl34.TabIndex = 60
        Me.LabelControl34.Text = ".  .  .  ."
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(112, 34)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl33.TabIndex = 59
        Me.LabelControl33.Text = ".  ."
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(26, 116)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "ที่อยู่ลูกค้า 2"
        '
        'txt_Cus_Point
        '
        Me.txt_Cus_Point.Enabled = False
        Me.txt_Cus_Point.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Point.Location = New System.Drawing.Point(141, 228)
        Me.txt_Cus_Point.Name = "txt_Cus_Point"
        Me.txt_Cus_Point.Size = New System.Drawing.Size(297, 23)
        Me.txt_Cus_Point.TabIndex = 25
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(26, 231)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl14.TabIndex = 24
        Me.LabelControl14.Text = "แต้สะสม (Point)"
        '
        'txt_Cus_Address2
        '
        Me.txt_Cus_Address2.Enabled = False
        Me.txt_Cus_Address2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Address2.Location = New System.Drawing.Point(141, 113)
        Me.txt_Cus_Address2.Multiline = True
        Me.txt_Cus_Address2.Name = "txt_Cus_Address2"
        Me.txt_Cus_Address2.Size = New System.Drawing.Size(297, 21)
        Me.txt_Cus_Address2.TabIndex = 23
        '
        'txt_Cus_Tax_ID
        '
        Me.txt_Cus_Tax_ID.Enabled = False
        Me.txt_Cus_Tax_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Tax_ID.Location = New System.Drawing.Point(141, 199)
        Me.txt_Cus_Tax_ID.Name = "txt_Cus_Tax_ID"
        Me.txt_Cus_Tax_ID.Size = New System.Drawing.Size(297, 23)
        Me.txt_Cus_Tax_ID.TabIndex = 22
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(26, 201)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl15.TabIndex = 21
        Me.LabelControl15.Text = "Taxinvoice ID"
        '
        'txt_Cus_ID
        '
        Me.txt_Cus_ID.Enabled = False
        Me.txt_Cus_ID.Location = New System.Drawing.Point(141, 29)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Cus_ID.Size = New System.Drawing.Size(297, 22)
        Me.txt_Cus_ID.TabIndex = 18
        '
        'txt_Cus_Email
        '
        Me.txt_Cus_Email.Enabled = False
        Me.txt_Cus_Email.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Email.Location = New System.Drawing.Point(141, 170)
        Me.txt_Cus_Email.Name = "txt_Cus_Email"
        Me.txt_Cus_Email.Size = New System.Drawing.Size(297, 23)
        Me.txt_Cus_Email.TabIndex = 17
        '
        'txt_Cus_Phone
        '
        Me.txt_Cus_Phone.Enabled = False
        Me.txt_Cus_Phone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Phone.Location = New System.Drawing.Point(141, 141)
        Me.txt_Cus_Phone.Name = "txt_Cus_Phone"
        Me.txt_Cus_Phone.Size = New System.Drawing.Size(297, 23)
        Me.txt_Cus_Phone.TabIndex = 16
        '
        'txt_Cus_Address
        '
        Me.txt_Cus_Address.Enabled = False
        Me.txt_Cus_Address.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Address.Location = New System.Drawing.Point(141, 87)
        Me.txt_Cus_Address.Multiline = True
        Me.txt_Cus_Address.Name = "txt_Cus_Address"
        Me.txt_Cus_Address.Size = New System.Drawing.Size(297, 21)
        Me.txt_Cus_Address.TabIndex = 15
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(26, 172)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl16.TabIndex = 14
        Me.LabelControl16.Text = "Email"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(26, 144)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl17.TabIndex = 13
        Me.LabelControl17.Text = "หมายเลขโทรศัพท์"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(26, 89)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl18.TabIndex = 12
        Me.LabelControl18.Text = "ที่อยู่ลูกค้า"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(26, 61)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl19.TabIndex = 2
        Me.LabelControl19.Text = "ชื่อ นามสกุลลู้กค้า"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(26, 35)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "หมายเลขลูกค้า"
        '
        'txt_Cus_Name_Last
        '
        Me.txt_Cus_Name_Last.Enabled = False
        Me.txt_Cus_Name_Last.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Name_Last.Location = New System.Drawing.Point(141, 58)
        Me.txt_Cus_Name_Last.Name = "txt_Cus_Name_Last"
        Me.txt_Cus_Name_Last.Size = New System.Drawing.Size(297, 23)
        Me.txt_Cus_Name_Last.TabIndex = 7
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(391, 6)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(185, 42)
        Me.btn_Save.TabIndex = 19
        Me.btn_Save.Text = "บันทึกข้อมูล"
        Me.btn_Save.Visible = False
        '
        'btn_Update
        '
        Me.btn_Update.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_Update.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Update.Appearance.Options.UseFont = True
        Me.btn_Update.Appearance.Options.UseForeColor = True
        Me.btn_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Update.ImageOptions.Image = CType(resources.GetObject("btn_Update.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Update.Location = New System.Drawing.Point(391, 6)
        Me.btn_Update.Name = "btn_Update"
        Me.btn_Update.Size = New System.Drawing.Size(185, 42)
        Me.btn_Update.TabIndex = 20
        Me.btn_Update.Text = "แก้ไขข้อมูล"
        Me.btn_Update.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Controls.Add(Me.btn_Update)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 394)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(948, 60)
        Me.PanelControl1.TabIndex = 21
        '
        'frm_Ad_New_Car
        '
        Me.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 454)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Ad_New_Car.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Ad_New_Car"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการเพิ่มข้อมูลรถยนต์"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox1_Car_Status.ResumeLayout(False)
        Me.GroupBox1_Car_Status.PerformLayout()
        CType(Me.txt_Cus_New_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Car_New_Vin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.Panel_Transport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Transport.ResumeLayout(False)
        Me.Panel_Transport.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.txt_Car_Vin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
