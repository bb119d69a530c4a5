Partial Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ad_New_Jumnum))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.BtnSearch = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2_Cus = New System.Windows.Forms.PictureBox()
        Me.Text_bill_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Add = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Type_Dok = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox_SizeY = New System.Windows.Forms.ComboBox()
        Me.ComboBox_SizeX = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl2_Prd = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Prd_Remark = New System.Windows.Forms.TextBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox3_Price_Service = New System.Windows.Forms.GroupBox()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Type_pay = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Alert_Day = New System.Windows.Forms.TextBox()
        Me.Lbl_Code_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Select_PriceSV = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Persen_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bath_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty_Day = New System.Windows.Forms.TextBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Txt_Prd_id = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_IMEI_Serieal = New System.Windows.Forms.TextBox()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Txt_Unlong = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Out_Off_Bill_Exit = New DevExpress.XtraEditors.DropDownButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_New_Level = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Exit = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Ad_Level = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Name_Model = New System.Windows.Forms.ComboBox()
        Me.Txt_EM_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Bran = New System.Windows.Forms.ComboBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Stock = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_Type = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Print_Reciepet = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_List_Level = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Reduction = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Reduction_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Reduction_List = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1_Ad_Picture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_CamCapture = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_FileLocation = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ContextMenuStrip1_Btn_Out_OFF = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Out_OFF_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Save_Update = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Out_OFF = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Cancel_Contract = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1_Scan_Card = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Scan_Card = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2_Cus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_bill_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2_Prd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2_Prd.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox3_Price_Service.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1_Ad_Picture.SuspendLayout()
        Me.ContextMenuStrip1_Btn_Out_OFF.SuspendLayout()
        Me.ContextMenuStrip1_Scan_Card.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.Btn_Reset)
        Me.GroupControl1.Controls.Add(Me.BtnSearch)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.GroupBox2)
        Me.GroupControl1.Controls.Add(Me.Text_bill_number)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_Add)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txt_Bil_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1247, 131)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "1. ข้อมูลบิล - ลูกค้า"
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = CType(resources.GetObject("Btn_Reset.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(407, 70)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(76, 23)
        Me.Btn_Reset.TabIndex = 176
        Me.Btn_Reset.Text = "Reset"
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Appearance.Options.UseForeColor = True
        Me.BtnSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSearch.ImageOptions.Image = CType(resources.GetObject("BtnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSearch.Location = New System.Drawing.Point(407, 97)
        Me.BtnSearch.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(76, 25)
        Me.BtnSearch.TabIndex = 168
        Me.BtnSearch.Text = "ค้นหา"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(482, 41)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl5.TabIndex = 161
        Me.LabelControl5.Text = "วันที่เริ่มสัญญา :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(581, 36)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(238, 25)
        Me.DateTimePicker1.TabIndex = 160
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox2_Cus)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Location = New System.Drawing.Point(1142, 25)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(103, 104)
        Me.GroupBox2.TabIndex = 159
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " รูปภาพลูกค้า"
        '
        'PictureBox2_Cus
        '
        Me.PictureBox2_Cus.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2_Cus.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox2_Cus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2_Cus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2_Cus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2_Cus.Location = New System.Drawing.Point(2, 16)
        Me.PictureBox2_Cus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox2_Cus.Name = "PictureBox2_Cus"
        Me.PictureBox2_Cus.Size = New System.Drawing.Size(99, 86)
        Me.PictureBox2_Cus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2_Cus.TabIndex = 157
        Me.PictureBox2_Cus.TabStop = False
        '
        'Text_bill_number
        '
        Me.Text_bill_number.Location = New System.Drawing.Point(161, 67)
        Me.Text_bill_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_bill_number.Name = "Text_bill_number"
        Me.Text_bill_number.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Text_bill_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_bill_number.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Text_bill_number.Properties.Appearance.Options.UseBackColor = True
        Me.Text_bill_number.Properties.Appearance.Options.UseFont = True
        Me.Text_bill_number.Properties.Appearance.Options.UseForeColor = True
        Me.Text_bill_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Text_bill_number.Size = New System.Drawing.Size(239, 26)
        Me.Text_bill_number.TabIndex = 158
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(8, 73)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(144, 16)
        Me.LabelControl6.TabIndex = 157
        Me.LabelControl6.Text = "เลขที่สัญญา (กำหนดเอง) :"
        '
        'Txt_Cus_Add
        '
        Me.Txt_Cus_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cus_Add.BackColor = System.Drawing.Color.White
        Me.Txt_Cus_Add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Add.Location = New System.Drawing.Point(581, 65)
        Me.Txt_Cus_Add.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Cus_Add.Multiline = True
        Me.Txt_Cus_Add.Name = "Txt_Cus_Add"
        Me.Txt_Cus_Add.ReadOnly = True
        Me.Txt_Cus_Add.Size = New System.Drawing.Size(557, 28)
        Me.Txt_Cus_Add.TabIndex = 110
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(534, 71)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl1.TabIndex = 109
        Me.LabelControl1.Text = "ที่อยู่ :"
        '
        'txt_Cus_Name
        '
        Me.txt_Cus_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Name.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Name.Location = New System.Drawing.Point(581, 95)
        Me.txt_Cus_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Cus_Name.Name = "txt_Cus_Name"
        Me.txt_Cus_Name.ReadOnly = True
        Me.txt_Cus_Name.Size = New System.Drawing.Size(557, 27)
        Me.txt_Cus_Name.TabIndex = 108
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(514, 101)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl4.TabIndex = 107
        Me.LabelControl4.Text = "ชื่อลูกค้า :"
        '
        'txt_Cus_ID
        '
        Me.txt_Cus_ID.Location = New System.Drawing.Point(161, 98)
        Me.txt_Cus_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Cus_ID.Size = New System.Drawing.Size(239, 24)
        Me.txt_Cus_ID.TabIndex = 103
        Me.txt_Cus_ID.ToolTip = "เลือกข้อมูลลูกค้า"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(89, 101)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl3.TabIndex = 105
        Me.LabelControl3.Text = "รหัสลูกค้า :"
        '
        'txt_Bil_ID
        '
        Me.txt_Bil_ID.Enabled = False
        Me.txt_Bil_ID.Location = New System.Drawing.Point(161, 36)
        Me.txt_Bil_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Bil_ID.Name = "txt_Bil_ID"
        Me.txt_Bil_ID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_Bil_ID.Properties.Appearance.Options.UseBackColor = True
        Me.txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Bil_ID.Size = New System.Drawing.Size(239, 26)
        Me.txt_Bil_ID.TabIndex = 39
        Me.txt_Bil_ID.ToolTip = "สร้างเลขบิล"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(89, 41)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 18)
        Me.LabelControl2.TabIndex = 38
        Me.LabelControl2.Text = "เลขที่บิล :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(40, 52)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl14.TabIndex = 175
        Me.LabelControl14.Text = "การคิดดอก :"
        '
        'Txt_Type_Dok
        '
        Me.Txt_Type_Dok.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Type_Dok.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Type_Dok.BackColor = System.Drawing.Color.White
        Me.Txt_Type_Dok.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Type_Dok.ForeColor = System.Drawing.Color.Black
        Me.Txt_Type_Dok.FormattingEnabled = True
        Me.Txt_Type_Dok.Items.AddRange(New Object() {"ตามงวด", "ตามวัน", "ตามเดือน"})
        Me.Txt_Type_Dok.Location = New System.Drawing.Point(119, 48)
        Me.Txt_Type_Dok.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Type_Dok.Name = "Txt_Type_Dok"
        Me.Txt_Type_Dok.Size = New System.Drawing.Size(165, 25)
        Me.Txt_Type_Dok.TabIndex = 174
        Me.Txt_Type_Dok.Text = "ตามงวด"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl28)
        Me.GroupBox1.Controls.Add(Me.LabelControl27)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_SizeY)
        Me.GroupBox1.Controls.Add(Me.ComboBox_SizeX)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupBox1.Controls.Add(Me.btn_Del_Pic)
        Me.GroupBox1.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(345, 212)
        Me.GroupBox1.TabIndex = 156
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " รูปภาพสินค้า"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(187, 177)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl28.TabIndex = 170
        Me.LabelControl28.Text = "x"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(77, 177)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl27.TabIndex = 169
        Me.LabelControl27.Text = "ขนาด :"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(131, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 138)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 157
        Me.PictureBox1.TabStop = False
        '
        'ComboBox_SizeY
        '
        Me.ComboBox_SizeY.FormattingEnabled = True
        Me.ComboBox_SizeY.Items.AddRange(New Object() {"100", "150", "200", "250", "300", "350", "400"})
        Me.ComboBox_SizeY.Location = New System.Drawing.Point(202, 176)
        Me.ComboBox_SizeY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_SizeY.Name = "ComboBox_SizeY"
        Me.ComboBox_SizeY.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox_SizeY.TabIndex = 48
        Me.ComboBox_SizeY.Text = "200"
        '
        'ComboBox_SizeX
        '
        Me.ComboBox_SizeX.FormattingEnabled = True
        Me.ComboBox_SizeX.Items.AddRange(New Object() {"100", "150", "200", "250", "300", "350", "400"})
        Me.ComboBox_SizeX.Location = New System.Drawing.Point(131, 176)
        Me.ComboBox_SizeX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_SizeX.Name = "ComboBox_SizeX"
        Me.ComboBox_SizeX.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox_SizeX.TabIndex = 47
        Me.ComboBox_SizeX.Text = "200"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(259, 176)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox3.TabIndex = 46
        Me.ComboBox3.Text = "JPEG"
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Sen_Pic.ImageOptions.Image = My.Resources.Resources.importimage_16x16
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(30, 119)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(74, 28)
        Me.btn_Sen_Pic.TabIndex = 42
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_Pic.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_Del_Pic.Location = New System.Drawing.Point(30, 78)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(74, 28)
        Me.btn_Del_Pic.TabIndex = 41
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Selec_Pic.ImageOptions.Image = My.Resources.Resources.insertimage_16x16
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(30, 40)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(74, 28)
        Me.btn_Selec_Pic.TabIndex = 40
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'GroupControl2_Prd
        '
        Me.GroupControl2_Prd.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2_Prd.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl2_Prd.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2_Prd.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_Remark)
        Me.GroupControl2_Prd.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_id)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_IMEI_Serieal)
        Me.GroupControl2_Prd.Controls.Add(Me.ToggleSwitch1)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Unlong)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl11)
        Me.GroupControl2_Prd.Controls.Add(Me.Btn_Out_Off_Bill_Exit)
        Me.GroupControl2_Prd.Controls.Add(Me.CheckButton1)
        Me.GroupControl2_Prd.Controls.Add(Me.Btn_New_Level)
        Me.GroupControl2_Prd.Controls.Add(Me.Btn_Exit)
        Me.GroupControl2_Prd.Controls.Add(Me.Btn_Ad_Level)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl7)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl8)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl23)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl9)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl24)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_Name_Model)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_EM_Name)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl12)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_Bran)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl13)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_Stock)
        Me.GroupControl2_Prd.Controls.Add(Me.Txt_Prd_Type)
        Me.GroupControl2_Prd.Controls.Add(Me.LabelControl10)
        Me.GroupControl2_Prd.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2_Prd.Location = New System.Drawing.Point(0, 131)
        Me.GroupControl2_Prd.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl2_Prd.Name = "GroupControl2_Prd"
        Me.GroupControl2_Prd.Size = New System.Drawing.Size(1247, 269)
        Me.GroupControl2_Prd.TabIndex = 1
        Me.GroupControl2_Prd.Text = "2. ข้อมูลสินค้าที่มาจำนำ"
        '
        'Txt_Prd_Remark
        '
        Me.Txt_Prd_Remark.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Remark.Location = New System.Drawing.Point(161, 126)
        Me.Txt_Prd_Remark.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Remark.Name = "Txt_Prd_Remark"
        Me.Txt_Prd_Remark.Size = New System.Drawing.Size(663, 27)
        Me.Txt_Prd_Remark.TabIndex = 222
        Me.Txt_Prd_Remark.Text = "-"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.XtraTabControl1.Location = New System.Drawing.Point(892, 25)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(353, 242)
        Me.XtraTabControl1.TabIndex = 221
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupBox3_Price_Service)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(345, 212)
        Me.XtraTabPage1.Text = "1. คิดอัตตราค่าบริการ"
        '
        'GroupBox3_Price_Service
        '
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl21)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Type_pay)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Prd_Price)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl25)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl26)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl14)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl22)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Type_Dok)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Alert_Day)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Lbl_Code_ID)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl20)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl16)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Btn_Select_PriceSV)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Persen_Price)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl19)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Bath_Day)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl18)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl15)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl17)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Qty_Day)
        Me.GroupBox3_Price_Service.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3_Price_Service.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3_Price_Service.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3_Price_Service.Name = "GroupBox3_Price_Service"
        Me.GroupBox3_Price_Service.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3_Price_Service.Size = New System.Drawing.Size(345, 212)
        Me.GroupBox3_Price_Service.TabIndex = 222
        Me.GroupBox3_Price_Service.TabStop = False
        Me.GroupBox3_Price_Service.Text = "ค่าบริการ"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(17, 82)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl21.TabIndex = 243
        Me.LabelControl21.Text = "หักดอกล่วงหน้า :"
        '
        'Txt_Type_pay
        '
        Me.Txt_Type_pay.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Type_pay.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Type_pay.BackColor = System.Drawing.Color.White
        Me.Txt_Type_pay.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Type_pay.ForeColor = System.Drawing.Color.Black
        Me.Txt_Type_pay.FormattingEnabled = True
        Me.Txt_Type_pay.Items.AddRange(New Object() {"หักดอก", "ไม่หักดอก"})
        Me.Txt_Type_pay.Location = New System.Drawing.Point(119, 79)
        Me.Txt_Type_pay.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Type_pay.Name = "Txt_Type_pay"
        Me.Txt_Type_pay.Size = New System.Drawing.Size(165, 25)
        Me.Txt_Type_pay.TabIndex = 242
        Me.Txt_Type_pay.Text = "ไม่หักดอก"
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Prd_Price.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Prd_Price.Location = New System.Drawing.Point(119, 11)
        Me.Txt_Prd_Price.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.ReadOnly = True
        Me.Txt_Prd_Price.Size = New System.Drawing.Size(165, 34)
        Me.Txt_Prd_Price.TabIndex = 240
        Me.Txt_Prd_Price.Text = "0.00"
        Me.Txt_Prd_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(289, 24)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl25.TabIndex = 241
        Me.LabelControl25.Text = "บาท"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl26.Location = New System.Drawing.Point(12, 23)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl26.TabIndex = 239
        Me.LabelControl26.Text = "เงินต้น/ขายฝาก  :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(204, 115)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(5, 16)
        Me.LabelControl22.TabIndex = 237
        Me.LabelControl22.Text = "/"
        '
        'Txt_Alert_Day
        '
        Me.Txt_Alert_Day.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Alert_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Alert_Day.Location = New System.Drawing.Point(215, 110)
        Me.Txt_Alert_Day.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Alert_Day.Name = "Txt_Alert_Day"
        Me.Txt_Alert_Day.ReadOnly = True
        Me.Txt_Alert_Day.Size = New System.Drawing.Size(68, 26)
        Me.Txt_Alert_Day.TabIndex = 236
        Me.Txt_Alert_Day.Text = "3"
        Me.Txt_Alert_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Code_ID
        '
        Me.Lbl_Code_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Code_ID.Appearance.Options.UseFont = True
        Me.Lbl_Code_ID.Location = New System.Drawing.Point(5, 12)
        Me.Lbl_Code_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_Code_ID.Name = "Lbl_Code_ID"
        Me.Lbl_Code_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_Code_ID.TabIndex = 218
        Me.Lbl_Code_ID.Text = "-"
        Me.Lbl_Code_ID.Visible = False
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(289, 115)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl20.TabIndex = 235
        Me.LabelControl20.Text = "วัน"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(289, 144)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl16.TabIndex = 219
        Me.LabelControl16.Text = " %"
        '
        'Btn_Select_PriceSV
        '
        Me.Btn_Select_PriceSV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_PriceSV.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Select_PriceSV.Appearance.Options.UseFont = True
        Me.Btn_Select_PriceSV.Appearance.Options.UseForeColor = True
        Me.Btn_Select_PriceSV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_PriceSV.ImageOptions.Image = CType(resources.GetObject("Btn_Select_PriceSV.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Select_PriceSV.Location = New System.Drawing.Point(287, 48)
        Me.Btn_Select_PriceSV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Select_PriceSV.Name = "Btn_Select_PriceSV"
        Me.Btn_Select_PriceSV.Size = New System.Drawing.Size(53, 24)
        Me.Btn_Select_PriceSV.TabIndex = 234
        Me.Btn_Select_PriceSV.Text = "เลือก"
        '
        'Txt_Persen_Price
        '
        Me.Txt_Persen_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Persen_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Persen_Price.Location = New System.Drawing.Point(119, 138)
        Me.Txt_Persen_Price.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Persen_Price.Name = "Txt_Persen_Price"
        Me.Txt_Persen_Price.ReadOnly = True
        Me.Txt_Persen_Price.Size = New System.Drawing.Size(165, 26)
        Me.Txt_Persen_Price.TabIndex = 222
        Me.Txt_Persen_Price.Text = "0.00"
        Me.Txt_Persen_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(29, 142)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl19.TabIndex = 232
        Me.LabelControl19.Text = "ดอกเบั้ย (%) :"
        '
        'Txt_Bath_Day
        '
        Me.Txt_Bath_Day.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Bath_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bath_Day.Location = New System.Drawing.Point(119, 166)
        Me.Txt_Bath_Day.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Bath_Day.Name = "Txt_Bath_Day"
        Me.Txt_Bath_Day.ReadOnly = True
        Me.Txt_Bath_Day.Size = New System.Drawing.Size(165, 26)
        Me.Txt_Bath_Day.TabIndex = 223
        Me.Txt_Bath_Day.Text = "0.00"
        Me.Txt_Bath_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(29, 172)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl18.TabIndex = 231
        Me.LabelControl18.Text = "คิดค่าปรับ/วัน :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(289, 173)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl15.TabIndex = 224
        Me.LabelControl15.Text = "บาท"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(8, 112)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl17.TabIndex = 230
        Me.LabelControl17.Text = "ระยะเวลา/สีเตือน :"
        '
        'Txt_Qty_Day
        '
        Me.Txt_Qty_Day.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Qty_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Day.Location = New System.Drawing.Point(119, 110)
        Me.Txt_Qty_Day.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Qty_Day.Name = "Txt_Qty_Day"
        Me.Txt_Qty_Day.ReadOnly = True
        Me.Txt_Qty_Day.Size = New System.Drawing.Size(80, 26)
        Me.Txt_Qty_Day.TabIndex = 225
        Me.Txt_Qty_Day.Text = "0"
        Me.Txt_Qty_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(345, 212)
        Me.XtraTabPage2.Text = "2. เก็บภาพสินค้า"
        '
        'Txt_Prd_id
        '
        Me.Txt_Prd_id.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_id.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_id.Location = New System.Drawing.Point(161, 95)
        Me.Txt_Prd_id.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_id.Name = "Txt_Prd_id"
        Me.Txt_Prd_id.Size = New System.Drawing.Size(242, 27)
        Me.Txt_Prd_id.TabIndex = 220
        Me.Txt_Prd_id.Text = "-"
        '
        'Txt_Prd_IMEI_Serieal
        '
        Me.Txt_Prd_IMEI_Serieal.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_IMEI_Serieal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Txt_Prd_IMEI_Serieal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_IMEI_Serieal.Location = New System.Drawing.Point(581, 95)
        Me.Txt_Prd_IMEI_Serieal.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_IMEI_Serieal.Name = "Txt_Prd_IMEI_Serieal"
        Me.Txt_Prd_IMEI_Serieal.Size = New System.Drawing.Size(242, 27)
        Me.Txt_Prd_IMEI_Serieal.TabIndex = 219
        Me.Txt_Prd_IMEI_Serieal.Text = "-"
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitch1.Location = New System.Drawing.Point(1142, 1)
        Me.ToggleSwitch1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ToggleSwitch1.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitch1.Properties.Appearance.Options.UseForeColor = True
        Me.ToggleSwitch1.Properties.OffText = "Off"
        Me.ToggleSwitch1.Properties.OnText = "On"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(100, 25)
        Me.ToggleSwitch1.TabIndex = 217
        '
        'Txt_Unlong
        '
        Me.Txt_Unlong.BackColor = System.Drawing.Color.White
        Me.Txt_Unlong.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Unlong.Location = New System.Drawing.Point(581, 156)
        Me.Txt_Unlong.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Unlong.Name = "Txt_Unlong"
        Me.Txt_Unlong.Size = New System.Drawing.Size(243, 27)
        Me.Txt_Unlong.TabIndex = 169
        Me.Txt_Unlong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(474, 163)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl11.TabIndex = 168
        Me.LabelControl11.Text = "ปลดล็อกหน้าจอ :"
        '
        'Btn_Out_Off_Bill_Exit
        '
        Me.Btn_Out_Off_Bill_Exit.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Out_Off_Bill_Exit.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Out_Off_Bill_Exit.Appearance.Options.UseFont = True
        Me.Btn_Out_Off_Bill_Exit.Appearance.Options.UseForeColor = True
        Me.Btn_Out_Off_Bill_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Out_Off_Bill_Exit.ImageOptions.Image = CType(resources.GetObject("Btn_Out_Off_Bill_Exit.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Out_Off_Bill_Exit.Location = New System.Drawing.Point(496, 210)
        Me.Btn_Out_Off_Bill_Exit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Out_Off_Bill_Exit.Name = "Btn_Out_Off_Bill_Exit"
        Me.Btn_Out_Off_Bill_Exit.Size = New System.Drawing.Size(169, 45)
        Me.Btn_Out_Off_Bill_Exit.TabIndex = 167
        Me.Btn_Out_Off_Bill_Exit.Text = "3. ไถ่ถอน"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(408, 33)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(35, 24)
        Me.CheckButton1.TabIndex = 161
        '
        'Btn_New_Level
        '
        Me.Btn_New_Level.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_New_Level.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_New_Level.Appearance.Options.UseFont = True
        Me.Btn_New_Level.Appearance.Options.UseForeColor = True
        Me.Btn_New_Level.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_New_Level.ImageOptions.Image = My.Resources.Resources.insertdatafield_32x32
        Me.Btn_New_Level.Location = New System.Drawing.Point(77, 210)
        Me.Btn_New_Level.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_New_Level.Name = "Btn_New_Level"
        Me.Btn_New_Level.Size = New System.Drawing.Size(169, 45)
        Me.Btn_New_Level.TabIndex = 160
        Me.Btn_New_Level.Text = " 1. เริ่มสัญญา"
        '
        'Btn_Exit
        '
        Me.Btn_Exit.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Exit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Exit.Appearance.Options.UseFont = True
        Me.Btn_Exit.Appearance.Options.UseForeColor = True
        Me.Btn_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit.ImageOptions.Image = CType(resources.GetObject("Btn_Exit.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Exit.Location = New System.Drawing.Point(704, 210)
        Me.Btn_Exit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(169, 45)
        Me.Btn_Exit.TabIndex = 159
        Me.Btn_Exit.Text = "ออกจากหน้านี้"
        '
        'Btn_Ad_Level
        '
        Me.Btn_Ad_Level.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Level.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Ad_Level.Appearance.Options.UseFont = True
        Me.Btn_Ad_Level.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_Level.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad_Level.ImageOptions.Image = CType(resources.GetObject("Btn_Ad_Level.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Ad_Level.Location = New System.Drawing.Point(287, 210)
        Me.Btn_Ad_Level.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Ad_Level.Name = "Btn_Ad_Level"
        Me.Btn_Ad_Level.Size = New System.Drawing.Size(169, 45)
        Me.Btn_Ad_Level.TabIndex = 158
        Me.Btn_Ad_Level.Text = " 2. + ต่อดอกเบี้ย"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(89, 101)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl7.TabIndex = 107
        Me.LabelControl7.Text = "รหัสสินค้า :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(439, 101)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl8.TabIndex = 109
        Me.LabelControl8.Text = "IMEI / Serial Number :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(10, 132)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl23.TabIndex = 136
        Me.LabelControl23.Text = "อุปกรณ์/ตำหนิ/หมายเหตุ :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(509, 70)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl9.TabIndex = 110
        Me.LabelControl9.Text = "ชื่อ-สินค้า :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(58, 163)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl24.TabIndex = 120
        Me.LabelControl24.Text = "ชื่อผู้ทำรายการ  :"
        '
        'Txt_Prd_Name_Model
        '
        Me.Txt_Prd_Name_Model.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Name_Model.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Name_Model.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Name_Model.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Name_Model.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Name_Model.FormattingEnabled = True
        Me.Txt_Prd_Name_Model.Location = New System.Drawing.Point(581, 64)
        Me.Txt_Prd_Name_Model.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Name_Model.Name = "Txt_Prd_Name_Model"
        Me.Txt_Prd_Name_Model.Size = New System.Drawing.Size(240, 25)
        Me.Txt_Prd_Name_Model.TabIndex = 111
        Me.Txt_Prd_Name_Model.Text = "-"
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_Name.BackColor = System.Drawing.Color.White
        Me.Txt_EM_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_Name.FormattingEnabled = True
        Me.Txt_EM_Name.Location = New System.Drawing.Point(162, 159)
        Me.Txt_EM_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New System.Drawing.Size(240, 25)
        Me.Txt_EM_Name.TabIndex = 121
        Me.Txt_EM_Name.Text = "-"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(82, 70)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl12.TabIndex = 116
        Me.LabelControl12.Text = "ยี่ห้อ-สินค้า :"
        '
        'Txt_Prd_Bran
        '
        Me.Txt_Prd_Bran.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Bran.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Bran.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Bran.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Bran.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Bran.FormattingEnabled = True
        Me.Txt_Prd_Bran.Location = New System.Drawing.Point(162, 64)
        Me.Txt_Prd_Bran.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Bran.Name = "Txt_Prd_Bran"
        Me.Txt_Prd_Bran.Size = New System.Drawing.Size(240, 25)
        Me.Txt_Prd_Bran.TabIndex = 117
        Me.Txt_Prd_Bran.Text = "-"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(500, 39)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl13.TabIndex = 118
        Me.LabelControl13.Text = "สถาที่เก็บ   :"
        '
        'Txt_Prd_Stock
        '
        Me.Txt_Prd_Stock.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Stock.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Stock.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Stock.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Stock.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Stock.FormattingEnabled = True
        Me.Txt_Prd_Stock.Location = New System.Drawing.Point(581, 33)
        Me.Txt_Prd_Stock.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Stock.Name = "Txt_Prd_Stock"
        Me.Txt_Prd_Stock.Size = New System.Drawing.Size(240, 25)
        Me.Txt_Prd_Stock.TabIndex = 119
        Me.Txt_Prd_Stock.Text = "-"
        '
        'Txt_Prd_Type
        '
        Me.Txt_Prd_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Type.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Type.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Type.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Type.FormattingEnabled = True
        Me.Txt_Prd_Type.Location = New System.Drawing.Point(162, 33)
        Me.Txt_Prd_Type.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Type.Name = "Txt_Prd_Type"
        Me.Txt_Prd_Type.Size = New System.Drawing.Size(240, 25)
        Me.Txt_Prd_Type.TabIndex = 113
        Me.Txt_Prd_Type.Text = "-"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(65, 39)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl10.TabIndex = 112
        Me.LabelControl10.Text = "ประเภท-สินค้า :"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.ListView1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 406)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1247, 335)
        Me.GroupControl3.TabIndex = 91
        Me.GroupControl3.Text = "3. รายการต่อสัญญา/ต่อดอก"
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 25)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1243, 308)
        Me.ListView1.TabIndex = 137
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "*"
        Me.ColumnHeader7.Width = 30
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "งวดที่"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "  วันที่เริ่ม"
        Me.ColumnHeader9.Width = 140
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "วันที่ครบกำหนด"
        Me.ColumnHeader10.Width = 140
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "คิดอกตาม - ระยะเวลา"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 140
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "แจ้งเตือนก่อน(วัน)"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 138
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "จำนวนวันคงเหลือ"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 140
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "เงินต้น/ขายฝาก"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 140
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ดอกเบี้ย ( %)"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 140
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เก็บดอกเบี้ย (บาท)"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ค่าปรับ(บาท)/วัน"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 140
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "เกินระยะไป(วัน)"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ค่าปรับ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 140
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "รายการอื่นๆ"
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "ค่าอื่นๆ"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 120
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "รวมราคาสุทธิ"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader16.Width = 140
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "ชื่อผู้รับเงิน"
        Me.ColumnHeader17.Width = 140
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "สถานะของสัญญา"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 140
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "วันที่เข้าบริการ"
        Me.ColumnHeader19.Width = 140
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "หมายเหตุ"
        Me.ColumnHeader20.Width = 160
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "อัพเดทล่าสุด"
        Me.ColumnHeader21.Width = 160
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Print_Reciepet, Me.Btn_Open_Edit, Me.Btn_Delete_List_Level, Me.Btn_Reduction})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(333, 156)
        '
        'Btn_Print_Reciepet
        '
        Me.Btn_Print_Reciepet.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print_Reciepet.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print_Reciepet.Image = CType(resources.GetObject("Btn_Print_Reciepet.Image"), System.Drawing.Image)
        Me.Btn_Print_Reciepet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Print_Reciepet.Name = "Btn_Print_Reciepet"
        Me.Btn_Print_Reciepet.Size = New System.Drawing.Size(332, 38)
        Me.Btn_Print_Reciepet.Text = "1. พิมพ์ตั๋วจำนำ-ขายฝาก"
        '
        'Btn_Open_Edit
        '
        Me.Btn_Open_Edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Edit.ForeColor = System.Drawing.Color.Maroon
        Me.Btn_Open_Edit.Image = CType(resources.GetObject("Btn_Open_Edit.Image"), System.Drawing.Image)
        Me.Btn_Open_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Edit.Name = "Btn_Open_Edit"
        Me.Btn_Open_Edit.Size = New System.Drawing.Size(332, 38)
        Me.Btn_Open_Edit.Text = "2. แก้ไขข้อมูล (เปลี่ยนแปลงสถานะ)"
        '
        'Btn_Delete_List_Level
        '
        Me.Btn_Delete_List_Level.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_List_Level.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_List_Level.Image = CType(resources.GetObject("Btn_Delete_List_Level.Image"), System.Drawing.Image)
        Me.Btn_Delete_List_Level.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_List_Level.Name = "Btn_Delete_List_Level"
        Me.Btn_Delete_List_Level.Size = New System.Drawing.Size(332, 38)
        Me.Btn_Delete_List_Level.Text = "3. ลบรายการงวด"
        '
        'Btn_Reduction
        '
        Me.Btn_Reduction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Reduction_ad, Me.Btn_Reduction_List})
        Me.Btn_Reduction.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reduction.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reduction.Image = My.Resources.Resources.accounting_32x32
        Me.Btn_Reduction.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Reduction.Name = "Btn_Reduction"
        Me.Btn_Reduction.Size = New System.Drawing.Size(332, 38)
        Me.Btn_Reduction.Text = "4. การปรับเงินต้น"
        '
        'Btn_Reduction_ad
        '
        Me.Btn_Reduction_ad.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reduction_ad.Image = My.Resources.Resources.next_32x32
        Me.Btn_Reduction_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Reduction_ad.Name = "Btn_Reduction_ad"
        Me.Btn_Reduction_ad.Size = New System.Drawing.Size(225, 38)
        Me.Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น"
        '
        'Btn_Reduction_List
        '
        Me.Btn_Reduction_List.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reduction_List.Image = My.Resources.Resources.next_32x32
        Me.Btn_Reduction_List.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Reduction_List.Name = "Btn_Reduction_List"
        Me.Btn_Reduction_List.Size = New System.Drawing.Size(225, 38)
        Me.Btn_Reduction_List.Text = "4.2 รายการปรับเงินต้น"
        '
        'ContextMenuStrip1_Ad_Picture
        '
        Me.ContextMenuStrip1_Ad_Picture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_CamCapture, Me.Btn_Open_FileLocation})
        Me.ContextMenuStrip1_Ad_Picture.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_Ad_Picture.Size = New System.Drawing.Size(296, 108)
        '
        'Btn_Open_CamCapture
        '
        Me.Btn_Open_CamCapture.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_CamCapture.Image = CType(resources.GetObject("Btn_Open_CamCapture.Image"), System.Drawing.Image)
        Me.Btn_Open_CamCapture.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_CamCapture.Name = "Btn_Open_CamCapture"
        Me.Btn_Open_CamCapture.Size = New System.Drawing.Size(295, 52)
        Me.Btn_Open_CamCapture.Text = "1. Cam Capture กล้องเวปแคม"
        '
        'Btn_Open_FileLocation
        '
        Me.Btn_Open_FileLocation.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_FileLocation.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_FileLocation.Image = CType(resources.GetObject("Btn_Open_FileLocation.Image"), System.Drawing.Image)
        Me.Btn_Open_FileLocation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Open_FileLocation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_FileLocation.Name = "Btn_Open_FileLocation"
        Me.Btn_Open_FileLocation.Size = New System.Drawing.Size(295, 52)
        Me.Btn_Open_FileLocation.Text = "2. File Location เลือกไฟล์ภาพ"
        '
        'ContextMenuStrip1_Btn_Out_OFF
        '
        Me.ContextMenuStrip1_Btn_Out_OFF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Out_OFF_Print, Me.Btn_Save_Update, Me.Btn_Out_OFF, Me.Btn_Cancel_Contract})
        Me.ContextMenuStrip1_Btn_Out_OFF.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_Btn_Out_OFF.Size = New System.Drawing.Size(328, 220)
        '
        'Btn_Out_OFF_Print
        '
        Me.Btn_Out_OFF_Print.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Out_OFF_Print.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Out_OFF_Print.Image = CType(resources.GetObject("Btn_Out_OFF_Print.Image"), System.Drawing.Image)
        Me.Btn_Out_OFF_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Out_OFF_Print.Name = "Btn_Out_OFF_Print"
        Me.Btn_Out_OFF_Print.Size = New System.Drawing.Size(327, 54)
        Me.Btn_Out_OFF_Print.Text = "1. พิมพ์เอกสารสัญญาจำนำ-ขายฝาก"
        '
        'Btn_Save_Update
        '
        Me.Btn_Save_Update.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save_Update.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Save_Update.Image = CType(resources.GetObject("Btn_Save_Update.Image"), System.Drawing.Image)
        Me.Btn_Save_Update.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Save_Update.Name = "Btn_Save_Update"
        Me.Btn_Save_Update.Size = New System.Drawing.Size(327, 54)
        Me.Btn_Save_Update.Text = "2. อัพเดตข้อมูลสัญญา"
        '
        'Btn_Out_OFF
        '
        Me.Btn_Out_OFF.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Out_OFF.ForeColor = System.Drawing.Color.Red
        Me.Btn_Out_OFF.Image = CType(resources.GetObject("Btn_Out_OFF.Image"), System.Drawing.Image)
        Me.Btn_Out_OFF.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Out_OFF.Name = "Btn_Out_OFF"
        Me.Btn_Out_OFF.Size = New System.Drawing.Size(327, 54)
        Me.Btn_Out_OFF.Text = "3. อัพเดตสถานะเป็นหลุดสัญญา"
        '
        'Btn_Cancel_Contract
        '
        Me.Btn_Cancel_Contract.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cancel_Contract.ForeColor = System.Drawing.Color.Red
        Me.Btn_Cancel_Contract.Image = My.Resources.Resources.clear_16x16
        Me.Btn_Cancel_Contract.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Cancel_Contract.Name = "Btn_Cancel_Contract"
        Me.Btn_Cancel_Contract.Size = New System.Drawing.Size(327, 54)
        Me.Btn_Cancel_Contract.Text = "4. ยกเลิกสัญญา (ยืนยันรหัสผ่าน)"
        '
        'ContextMenuStrip1_Scan_Card
        '
        Me.ContextMenuStrip1_Scan_Card.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Scan_Card})
        Me.ContextMenuStrip1_Scan_Card.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_Scan_Card.Size = New System.Drawing.Size(350, 58)
        '
        'Btn_Scan_Card
        '
        Me.Btn_Scan_Card.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Scan_Card.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Scan_Card.Image = CType(resources.GetObject("Btn_Scan_Card.Image"), System.Drawing.Image)
        Me.Btn_Scan_Card.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Scan_Card.Name = "Btn_Scan_Card"
        Me.Btn_Scan_Card.Size = New System.Drawing.Size(349, 54)
        Me.Btn_Scan_Card.Text = "Smart Card ค้นหาตามเลขบัตรประชาชน"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 400)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1247, 6)
        Me.SplitterControl1.TabIndex = 92
        Me.SplitterControl1.TabStop = False
        '
        'Ad_New_Jumnum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 741)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.GroupControl2_Prd)
        Me.Controls.Add(Me.GroupControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Ad_New_Jumnum.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Ad_New_Jumnum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " เปิดบิลรับจำนำ"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox2_Cus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_bill_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2_Prd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2_Prd.ResumeLayout(False)
        Me.GroupControl2_Prd.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox3_Price_Service.ResumeLayout(False)
        Me.GroupBox3_Price_Service.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1_Ad_Picture.ResumeLayout(False)
        Me.ContextMenuStrip1_Btn_Out_OFF.ResumeLayout(False)
        Me.ContextMenuStrip1_Scan_Card.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
