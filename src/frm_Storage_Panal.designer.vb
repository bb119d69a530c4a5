Partial Class frm_Storage_Panal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Storage_Panal))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_PST3_Zone = New System.Windows.Forms.ComboBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PST2 = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PST1 = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Select_Store = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.btn_Reset_Get_Data = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_PST4 = New System.Windows.Forms.ComboBox()
        Me.Txt_PST5 = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PST6 = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Setting = New DevExpress.XtraEditors.CheckButton()
        Me.GroupZ1 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelControl2_E = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ5 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelControl7_Center_B_E = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ2 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl6_Right_C_F = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ3 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl5 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupZ6 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2_List_Select = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView5 = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl9 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl8 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl7 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl6 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Radio1_BoxPrdName = New System.Windows.Forms.RadioButton()
        Me.Radio1_BoxCodeName = New System.Windows.Forms.RadioButton()
        Me.RadioButton3_BottomUp = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Top_Dow = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_Left_Ligth = New System.Windows.Forms.RadioButton()
        Me.SplitterControl4 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl3_Left_D = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ4 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl3 = New DevExpress.XtraEditors.SplitterControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_Adstore = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_Setting_But = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Hist_RCV = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Hist_Cut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_Prd_in_Store = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ1.SuspendLayout()
        CType(Me.PanelControl2_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2_E.SuspendLayout()
        CType(Me.GroupZ5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ5.SuspendLayout()
        CType(Me.PanelControl7_Center_B_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7_Center_B_E.SuspendLayout()
        CType(Me.GroupZ2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ2.SuspendLayout()
        CType(Me.PanelControl6_Right_C_F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6_Right_C_F.SuspendLayout()
        CType(Me.GroupZ3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ3.SuspendLayout()
        CType(Me.GroupZ6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ6.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2_List_Select, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2_List_Select.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PanelControl3_Left_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3_Left_D.SuspendLayout()
        CType(Me.GroupZ4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Txt_PST3_Zone)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.Txt_PST2)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.Txt_PST1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.Btn_Select_Store)
        Me.PanelControl1.Controls.Add(Me.Lbl_Title)
        Me.PanelControl1.Controls.Add(Me.btn_Reset_Get_Data)
        Me.PanelControl1.Controls.Add(Me.Txt_PST4)
        Me.PanelControl1.Controls.Add(Me.Txt_PST5)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.Txt_PST6)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.Btn_Setting)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1298, 49)
        Me.PanelControl1.TabIndex = 0
        '
        'Txt_PST3_Zone
        '
        Me.Txt_PST3_Zone.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST3_Zone.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST3_Zone.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST3_Zone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST3_Zone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PST3_Zone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_PST3_Zone.FormattingEnabled = True
        Me.Txt_PST3_Zone.Location = New System.Drawing.Point(588, 11)
        Me.Txt_PST3_Zone.Name = "Txt_PST3_Zone"
        Me.Txt_PST3_Zone.Size = New System.Drawing.Size(69, 24)
        Me.Txt_PST3_Zone.TabIndex = 253
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(550, 14)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl9.TabIndex = 252
        Me.LabelControl9.Text = "โซน :"
        '
        'Txt_PST2
        '
        Me.Txt_PST2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST2.BackColor = System.Drawing.Color.White
        Me.Txt_PST2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_PST2.FormattingEnabled = True
        Me.Txt_PST2.Location = New System.Drawing.Point(443, 11)
        Me.Txt_PST2.Name = "Txt_PST2"
        Me.Txt_PST2.Size = New System.Drawing.Size(85, 27)
        Me.Txt_PST2.Sorted = True
        Me.Txt_PST2.TabIndex = 250
        Me.Txt_PST2.Tag = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(397, 16)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl4.TabIndex = 249
        Me.LabelControl4.Text = "ห้องที่ :"
        '
        'Txt_PST1
        '
        Me.Txt_PST1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST1.BackColor = System.Drawing.Color.White
        Me.Txt_PST1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_PST1.FormattingEnabled = True
        Me.Txt_PST1.Location = New System.Drawing.Point(300, 11)
        Me.Txt_PST1.Name = "Txt_PST1"
        Me.Txt_PST1.Size = New System.Drawing.Size(85, 27)
        Me.Txt_PST1.Sorted = True
        Me.Txt_PST1.TabIndex = 248
        Me.Txt_PST1.Tag = ""
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(256, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl1.TabIndex = 247
        Me.LabelControl1.Text = "คลังที่ :"
        '
        'Btn_Select_Store
        '
        Me.Btn_Select_Store.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Store.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Store.Appearance.Options.UseFont = True
        Me.Btn_Select_Store.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Store.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.Btn_Select_Store.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Store.ImageOptions.Image = My.Resources.Resources.right_icon1
        Me.Btn_Select_Store.Location = New System.Drawing.Point(140, 5)
        Me.Btn_Select_Store.Name = "Btn_Select_Store"
        Me.Btn_Select_Store.Size = New System.Drawing.Size(108, 37)
        Me.Btn_Select_Store.TabIndex = 246
        Me.Btn_Select_Store.Text = "กรองข้อมูล"
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Left
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(2, 2)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(132, 45)
        Me.Lbl_Title.TabIndex = 245
        Me.Lbl_Title.Text = "ช่องเก็บสินค้า"
        '
        'btn_Reset_Get_Data
        '
        Me.btn_Reset_Get_Data.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Reset_Get_Data.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Reset_Get_Data.Appearance.Options.UseFont = True
        Me.btn_Reset_Get_Data.Appearance.Options.UseForeColor = True
        Me.btn_Reset_Get_Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Reset_Get_Data.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btn_Reset_Get_Data.Location = New System.Drawing.Point(1051, 7)
        Me.btn_Reset_Get_Data.Name = "btn_Reset_Get_Data"
        Me.btn_Reset_Get_Data.Size = New System.Drawing.Size(140, 32)
        Me.btn_Reset_Get_Data.TabIndex = 244
        Me.btn_Reset_Get_Data.Text = "แสดงข้อมูล"
        '
        'Txt_PST4
        '
        Me.Txt_PST4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST4.BackColor = System.Drawing.Color.White
        Me.Txt_PST4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PST4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_PST4.FormattingEnabled = True
        Me.Txt_PST4.Location = New System.Drawing.Point(719, 11)
        Me.Txt_PST4.Name = "Txt_PST4"
        Me.Txt_PST4.Size = New System.Drawing.Size(67, 24)
        Me.Txt_PST4.Sorted = True
        Me.Txt_PST4.TabIndex = 243
        Me.Txt_PST4.Tag = ""
        '
        'Txt_PST5
        '
        Me.Txt_PST5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST5.BackColor = System.Drawing.Color.White
        Me.Txt_PST5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PST5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_PST5.FormattingEnabled = True
        Me.Txt_PST5.Location = New System.Drawing.Point(843, 11)
        Me.Txt_PST5.Name = "Txt_PST5"
        Me.Txt_PST5.Size = New System.Drawing.Size(73, 24)
        Me.Txt_PST5.TabIndex = 242
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(799, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl2.TabIndex = 240
        Me.LabelControl2.Text = "แถวที่ :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(672, 15)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl3.TabIndex = 241
        Me.LabelControl3.Text = "ล็อกที่ :"
        '
        'Txt_PST6
        '
        Me.Txt_PST6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST6.BackColor = System.Drawing.Color.White
        Me.Txt_PST6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PST6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_PST6.FormattingEnabled = True
        Me.Txt_PST6.Location = New System.Drawing.Point(973, 11)
        Me.Txt_PST6.Name = "Txt_PST6"
        Me.Txt_PST6.Size = New System.Drawing.Size(72, 24)
        Me.Txt_PST6.TabIndex = 239
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(924, 14)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl10.TabIndex = 238
        Me.LabelControl10.Text = "ชั้นวาง :"
        '
        'Btn_Setting
        '
        Me.Btn_Setting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setting.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Setting.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Setting.Appearance.Options.UseFont = True
        Me.Btn_Setting.Appearance.Options.UseForeColor = True
        Me.Btn_Setting.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Btn_Setting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Setting.ImageOptions.Image = My.Resources.Resources.technology_16x16
        Me.Btn_Setting.Location = New System.Drawing.Point(1202, 11)
        Me.Btn_Setting.Name = "Btn_Setting"
        Me.Btn_Setting.Size = New System.Drawing.Size(84, 27)
        Me.Btn_Setting.TabIndex = 251
        Me.Btn_Setting.Text = "ตั้งค่า"
        '
        'GroupZ1
        '
        Me.GroupZ1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ1.AppearanceCaption.Options.UseFont = True
        Me.GroupZ1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupZ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ1.Location = New System.Drawing.Point(2, 24)
        Me.GroupZ1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ1.Name = "GroupZ1"
        Me.GroupZ1.Size = New System.Drawing.Size(425, 261)
        Me.GroupZ1.TabIndex = 14
        Me.GroupZ1.Text = "โซนA"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(421, 235)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'PanelControl2_E
        '
        Me.PanelControl2_E.Controls.Add(Me.GroupZ5)
        Me.PanelControl2_E.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2_E.Location = New System.Drawing.Point(2, 246)
        Me.PanelControl2_E.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2_E.Name = "PanelControl2_E"
        Me.PanelControl2_E.Size = New System.Drawing.Size(296, 268)
        Me.PanelControl2_E.TabIndex = 0
        '
        'GroupZ5
        '
        Me.GroupZ5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ5.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ5.AppearanceCaption.Options.UseFont = True
        Me.GroupZ5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ5.Controls.Add(Me.FlowLayoutPanel5)
        Me.GroupZ5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ5.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ5.Name = "GroupZ5"
        Me.GroupZ5.Size = New System.Drawing.Size(292, 264)
        Me.GroupZ5.TabIndex = 16
        Me.GroupZ5.Text = "โซนE"
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoScroll = True
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(288, 238)
        Me.FlowLayoutPanel5.TabIndex = 3
        '
        'PanelControl7_Center_B_E
        '
        Me.PanelControl7_Center_B_E.Controls.Add(Me.GroupZ2)
        Me.PanelControl7_Center_B_E.Controls.Add(Me.SplitterControl2)
        Me.PanelControl7_Center_B_E.Controls.Add(Me.PanelControl2_E)
        Me.PanelControl7_Center_B_E.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl7_Center_B_E.Location = New System.Drawing.Point(433, 24)
        Me.PanelControl7_Center_B_E.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl7_Center_B_E.Name = "PanelControl7_Center_B_E"
        Me.PanelControl7_Center_B_E.Size = New System.Drawing.Size(300, 516)
        Me.PanelControl7_Center_B_E.TabIndex = 1
        '
        'GroupZ2
        '
        Me.GroupZ2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ2.AppearanceCaption.Options.UseFont = True
        Me.GroupZ2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ2.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupZ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ2.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ2.Name = "GroupZ2"
        Me.GroupZ2.Size = New System.Drawing.Size(296, 238)
        Me.GroupZ2.TabIndex = 15
        Me.GroupZ2.Text = "โซนB"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(292, 212)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl2.Location = New System.Drawing.Point(2, 240)
        Me.SplitterControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(296, 6)
        Me.SplitterControl2.TabIndex = 1
        Me.SplitterControl2.TabStop = False
        '
        'PanelControl6_Right_C_F
        '
        Me.PanelControl6_Right_C_F.Controls.Add(Me.GroupZ3)
        Me.PanelControl6_Right_C_F.Controls.Add(Me.SplitterControl5)
        Me.PanelControl6_Right_C_F.Controls.Add(Me.GroupZ6)
        Me.PanelControl6_Right_C_F.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl6_Right_C_F.Location = New System.Drawing.Point(739, 24)
        Me.PanelControl6_Right_C_F.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl6_Right_C_F.Name = "PanelControl6_Right_C_F"
        Me.PanelControl6_Right_C_F.Size = New System.Drawing.Size(557, 516)
        Me.PanelControl6_Right_C_F.TabIndex = 1
        '
        'GroupZ3
        '
        Me.GroupZ3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ3.AppearanceCaption.Options.UseFont = True
        Me.GroupZ3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ3.Controls.Add(Me.FlowLayoutPanel3)
        Me.GroupZ3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ3.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ3.Name = "GroupZ3"
        Me.GroupZ3.Size = New System.Drawing.Size(553, 255)
        Me.GroupZ3.TabIndex = 16
        Me.GroupZ3.Text = "โซนC"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.AutoScroll = True
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(549, 229)
        Me.FlowLayoutPanel3.TabIndex = 3
        '
        'SplitterControl5
        '
        Me.SplitterControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl5.Location = New System.Drawing.Point(2, 257)
        Me.SplitterControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl5.Name = "SplitterControl5"
        Me.SplitterControl5.Size = New System.Drawing.Size(553, 6)
        Me.SplitterControl5.TabIndex = 18
        Me.SplitterControl5.TabStop = False
        '
        'GroupZ6
        '
        Me.GroupZ6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ6.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ6.AppearanceCaption.Options.UseFont = True
        Me.GroupZ6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ6.Controls.Add(Me.FlowLayoutPanel6)
        Me.GroupZ6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupZ6.Location = New System.Drawing.Point(2, 263)
        Me.GroupZ6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ6.Name = "GroupZ6"
        Me.GroupZ6.Size = New System.Drawing.Size(553, 251)
        Me.GroupZ6.TabIndex = 17
        Me.GroupZ6.Text = "โซนF"
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.AutoScroll = True
        Me.FlowLayoutPanel6.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(549, 225)
        Me.FlowLayoutPanel6.TabIndex = 3
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl2_List_Select)
        Me.GroupControl1.Controls.Add(Me.Radio1_BoxPrdName)
        Me.GroupControl1.Controls.Add(Me.Radio1_BoxCodeName)
        Me.GroupControl1.Controls.Add(Me.RadioButton3_BottomUp)
        Me.GroupControl1.Controls.Add(Me.RadioButton2_Top_Dow)
        Me.GroupControl1.Controls.Add(Me.RadioButton1_Left_Ligth)
        Me.GroupControl1.Controls.Add(Me.GroupZ1)
        Me.GroupControl1.Controls.Add(Me.SplitterControl4)
        Me.GroupControl1.Controls.Add(Me.PanelControl3_Left_D)
        Me.GroupControl1.Controls.Add(Me.SplitterControl3)
        Me.GroupControl1.Controls.Add(Me.PanelControl7_Center_B_E)
        Me.GroupControl1.Controls.Add(Me.SplitterControl1)
        Me.GroupControl1.Controls.Add(Me.PanelControl6_Right_C_F)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 49)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1298, 542)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "ห้องที่"
        '
        'GroupControl2_List_Select
        '
        Me.GroupControl2_List_Select.Controls.Add(Me.GroupControl6)
        Me.GroupControl2_List_Select.Controls.Add(Me.SplitterControl9)
        Me.GroupControl2_List_Select.Controls.Add(Me.GroupControl5)
        Me.GroupControl2_List_Select.Controls.Add(Me.SplitterControl8)
        Me.GroupControl2_List_Select.Controls.Add(Me.GroupControl2)
        Me.GroupControl2_List_Select.Controls.Add(Me.SplitterControl7)
        Me.GroupControl2_List_Select.Controls.Add(Me.GroupControl3)
        Me.GroupControl2_List_Select.Controls.Add(Me.SplitterControl6)
        Me.GroupControl2_List_Select.Controls.Add(Me.GroupControl4)
        Me.GroupControl2_List_Select.Controls.Add(Me.Label1)
        Me.GroupControl2_List_Select.Location = New System.Drawing.Point(46, 2)
        Me.GroupControl2_List_Select.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl2_List_Select.Name = "GroupControl2_List_Select"
        Me.GroupControl2_List_Select.Size = New System.Drawing.Size(1167, 262)
        Me.GroupControl2_List_Select.TabIndex = 247
        Me.GroupControl2_List_Select.Text = "เลือกข้อมูล"
        Me.GroupControl2_List_Select.Visible = False
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl6.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl6.Controls.Add(Me.ListView5)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(912, 51)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(253, 209)
        Me.GroupControl6.TabIndex = 120
        Me.GroupControl6.Text = "ชั้นวาง  (ดับเบิลคลิ๊กเพื่อเลือก)"
        '
        'ListView5
        '
        Me.ListView5.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView5.AllowColumnReorder = True
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.ListView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView5.FullRowSelect = True
        Me.ListView5.GridLines = True
        Me.ListView5.HideSelection = False
        Me.ListView5.Location = New System.Drawing.Point(2, 24)
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Size = New System.Drawing.Size(249, 183)
        Me.ListView5.TabIndex = 5
        Me.ListView5.UseCompatibleStateImageBehavior = False
        Me.ListView5.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "*"
        Me.ColumnHeader10.Width = 30
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "ชั้นวาง"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "จน.สินค้า"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 100
        '
        'SplitterControl9
        '
        Me.SplitterControl9.Location = New System.Drawing.Point(906, 51)
        Me.SplitterControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl9.Name = "SplitterControl9"
        Me.SplitterControl9.Size = New System.Drawing.Size(6, 209)
        Me.SplitterControl9.TabIndex = 124
        Me.SplitterControl9.TabStop = False
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl5.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl5.Controls.Add(Me.ListView4)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(685, 51)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(221, 209)
        Me.GroupControl5.TabIndex = 119
        Me.GroupControl5.Text = "แถวสินค้า"
        '
        'ListView4
        '
        Me.ListView4.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView4.AllowColumnReorder = True
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView4.FullRowSelect = True
        Me.ListView4.GridLines = True
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(2, 24)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(217, 183)
        Me.ListView4.TabIndex = 5
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "*"
        Me.ColumnHeader7.Width = 30
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "แถวเก็บ"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "จน.สินค้า"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'SplitterControl8
        '
        Me.SplitterControl8.Location = New System.Drawing.Point(679, 51)
        Me.SplitterControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl8.Name = "SplitterControl8"
        Me.SplitterControl8.Size = New System.Drawing.Size(6, 209)
        Me.SplitterControl8.TabIndex = 123
        Me.SplitterControl8.TabStop = False
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.ListView3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(458, 51)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(221, 209)
        Me.GroupControl2.TabIndex = 117
        Me.GroupControl2.Text = "ล็อกสินค้า"
        '
        'ListView3
        '
        Me.ListView3.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView3.AllowColumnReorder = True
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.FullRowSelect = True
        Me.ListView3.GridLines = True
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(2, 24)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(217, 183)
        Me.ListView3.TabIndex = 5
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "*"
        Me.ColumnHeader4.Width = 30
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ล็อกเก็บ"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "จน.สินค้า"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'SplitterControl7
        '
        Me.SplitterControl7.Location = New System.Drawing.Point(452, 51)
        Me.SplitterControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl7.Name = "SplitterControl7"
        Me.SplitterControl7.Size = New System.Drawing.Size(6, 209)
        Me.SplitterControl7.TabIndex = 122
        Me.SplitterControl7.TabStop = False
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.ListView2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(247, 51)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(205, 209)
        Me.GroupControl3.TabIndex = 118
        Me.GroupControl3.Text = "ห้องเก็บสินค้า"
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 24)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(201, 183)
        Me.ListView2.TabIndex = 4
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "*"
        Me.ColumnHeader11.Width = 30
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ห้องเก็บ"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 100
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "จน.สินค้า"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 100
        '
        'SplitterControl6
        '
        Me.SplitterControl6.Location = New System.Drawing.Point(241, 51)
        Me.SplitterControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl6.Name = "SplitterControl6"
        Me.SplitterControl6.Size = New System.Drawing.Size(6, 209)
        Me.SplitterControl6.TabIndex = 121
        Me.SplitterControl6.TabStop = False
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.ListView1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 51)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(239, 209)
        Me.GroupControl4.TabIndex = 116
        Me.GroupControl4.Text = "คลังสินค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 24)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(235, 183)
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 30
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "คลังสินค้า"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "จน.สินค้า"
        Me.ColumnHeader3.Width = 100
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("JasmineUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.Location = New System.Drawing.Point(2, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1163, 29)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "เลือกตำแหน่งเก็บสินค้า"
        '
        'Radio1_BoxPrdName
        '
        Me.Radio1_BoxPrdName.AutoCheck = False
        Me.Radio1_BoxPrdName.AutoSize = True
        Me.Radio1_BoxPrdName.BackColor = System.Drawing.Color.Transparent
        Me.Radio1_BoxPrdName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio1_BoxPrdName.ForeColor = System.Drawing.Color.DeepPink
        Me.Radio1_BoxPrdName.Location = New System.Drawing.Point(912, 1)
        Me.Radio1_BoxPrdName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Radio1_BoxPrdName.Name = "Radio1_BoxPrdName"
        Me.Radio1_BoxPrdName.Size = New System.Drawing.Size(160, 20)
        Me.Radio1_BoxPrdName.TabIndex = 252
        Me.Radio1_BoxPrdName.Text = "ชื่อช่องเก็บ(เป็นชื่อสินค้า)"
        Me.Radio1_BoxPrdName.UseVisualStyleBackColor = False
        '
        'Radio1_BoxCodeName
        '
        Me.Radio1_BoxCodeName.AutoCheck = False
        Me.Radio1_BoxCodeName.AutoSize = True
        Me.Radio1_BoxCodeName.BackColor = System.Drawing.Color.Transparent
        Me.Radio1_BoxCodeName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio1_BoxCodeName.ForeColor = System.Drawing.Color.DeepPink
        Me.Radio1_BoxCodeName.Location = New System.Drawing.Point(712, 1)
        Me.Radio1_BoxCodeName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Radio1_BoxCodeName.Name = "Radio1_BoxCodeName"
        Me.Radio1_BoxCodeName.Size = New System.Drawing.Size(136, 20)
        Me.Radio1_BoxCodeName.TabIndex = 251
        Me.Radio1_BoxCodeName.TabStop = True
        Me.Radio1_BoxCodeName.Text = "ชื่อช่องเก็บ(เป็นรหัส)"
        Me.Radio1_BoxCodeName.UseVisualStyleBackColor = False
        '
        'RadioButton3_BottomUp
        '
        Me.RadioButton3_BottomUp.AutoSize = True
        Me.RadioButton3_BottomUp.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3_BottomUp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3_BottomUp.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton3_BottomUp.Location = New System.Drawing.Point(503, 1)
        Me.RadioButton3_BottomUp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3_BottomUp.Name = "RadioButton3_BottomUp"
        Me.RadioButton3_BottomUp.Size = New System.Drawing.Size(143, 20)
        Me.RadioButton3_BottomUp.TabIndex = 250
        Me.RadioButton3_BottomUp.Text = "เรียงช่องเก็บ(ล่าง-บน)"
        Me.RadioButton3_BottomUp.UseVisualStyleBackColor = False
        '
        'RadioButton2_Top_Dow
        '
        Me.RadioButton2_Top_Dow.AutoSize = True
        Me.RadioButton2_Top_Dow.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_Top_Dow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2_Top_Dow.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton2_Top_Dow.Location = New System.Drawing.Point(302, 1)
        Me.RadioButton2_Top_Dow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_Top_Dow.Name = "RadioButton2_Top_Dow"
        Me.RadioButton2_Top_Dow.Size = New System.Drawing.Size(143, 20)
        Me.RadioButton2_Top_Dow.TabIndex = 249
        Me.RadioButton2_Top_Dow.Text = "เรียงช่องเก็บ(บน-ล่าง)"
        Me.RadioButton2_Top_Dow.UseVisualStyleBackColor = False
        '
        'RadioButton1_Left_Ligth
        '
        Me.RadioButton1_Left_Ligth.AutoSize = True
        Me.RadioButton1_Left_Ligth.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1_Left_Ligth.Checked = True
        Me.RadioButton1_Left_Ligth.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1_Left_Ligth.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton1_Left_Ligth.Location = New System.Drawing.Point(90, 1)
        Me.RadioButton1_Left_Ligth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Left_Ligth.Name = "RadioButton1_Left_Ligth"
        Me.RadioButton1_Left_Ligth.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton1_Left_Ligth.TabIndex = 248
        Me.RadioButton1_Left_Ligth.TabStop = True
        Me.RadioButton1_Left_Ligth.Text = "เรียงช่องเก็บ(ซ้าย-ขวา)"
        Me.RadioButton1_Left_Ligth.UseVisualStyleBackColor = False
        '
        'SplitterControl4
        '
        Me.SplitterControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitterControl4.Appearance.Options.UseFont = True
        Me.SplitterControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl4.Location = New System.Drawing.Point(2, 285)
        Me.SplitterControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl4.MinExtra = 50
        Me.SplitterControl4.Name = "SplitterControl4"
        Me.SplitterControl4.Size = New System.Drawing.Size(425, 6)
        Me.SplitterControl4.TabIndex = 4
        Me.SplitterControl4.TabStop = False
        '
        'PanelControl3_Left_D
        '
        Me.PanelControl3_Left_D.Controls.Add(Me.GroupZ4)
        Me.PanelControl3_Left_D.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3_Left_D.Location = New System.Drawing.Point(2, 291)
        Me.PanelControl3_Left_D.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3_Left_D.Name = "PanelControl3_Left_D"
        Me.PanelControl3_Left_D.Size = New System.Drawing.Size(425, 249)
        Me.PanelControl3_Left_D.TabIndex = 1
        '
        'GroupZ4
        '
        Me.GroupZ4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ4.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ4.AppearanceCaption.Options.UseFont = True
        Me.GroupZ4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ4.Controls.Add(Me.FlowLayoutPanel4)
        Me.GroupZ4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ4.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ4.Name = "GroupZ4"
        Me.GroupZ4.Size = New System.Drawing.Size(421, 245)
        Me.GroupZ4.TabIndex = 16
        Me.GroupZ4.Text = "โซนD"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.AutoScroll = True
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(417, 219)
        Me.FlowLayoutPanel4.TabIndex = 2
        '
        'SplitterControl3
        '
        Me.SplitterControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl3.Location = New System.Drawing.Point(427, 24)
        Me.SplitterControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl3.Name = "SplitterControl3"
        Me.SplitterControl3.Size = New System.Drawing.Size(6, 516)
        Me.SplitterControl3.TabIndex = 3
        Me.SplitterControl3.TabStop = False
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(733, 24)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 516)
        Me.SplitterControl1.TabIndex = 2
        Me.SplitterControl1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_Adstore, Me.Btn_Open_Setting_But})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(316, 80)
        '
        'Btn_Open_Adstore
        '
        Me.Btn_Open_Adstore.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_Adstore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_Adstore.Image = My.Resources.Resources.right_icon1
        Me.Btn_Open_Adstore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Open_Adstore.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Adstore.Name = "Btn_Open_Adstore"
        Me.Btn_Open_Adstore.Size = New System.Drawing.Size(315, 38)
        Me.Btn_Open_Adstore.Text = "1. เพิ่มช่องเก็บสินค้า"
        '
        'Btn_Open_Setting_But
        '
        Me.Btn_Open_Setting_But.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_Setting_But.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_Setting_But.Image = My.Resources.Resources.right_icon1
        Me.Btn_Open_Setting_But.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Setting_But.Name = "Btn_Open_Setting_But"
        Me.Btn_Open_Setting_But.Size = New System.Drawing.Size(315, 38)
        Me.Btn_Open_Setting_But.Text = "2. ตั้งค่าขนาดปุมช่องเก็บสินค้า"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Hist_RCV, Me.Btn_Hist_Cut, Me.Btn_Open_Prd_in_Store})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(279, 178)
        '
        'Btn_Hist_RCV
        '
        Me.Btn_Hist_RCV.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Hist_RCV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Hist_RCV.Image = My.Resources.Resources.Delivery_50
        Me.Btn_Hist_RCV.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Hist_RCV.Name = "Btn_Hist_RCV"
        Me.Btn_Hist_RCV.Size = New System.Drawing.Size(278, 58)
        Me.Btn_Hist_RCV.Text = "1. สินค้า(รับเข้า)"
        '
        'Btn_Hist_Cut
        '
        Me.Btn_Hist_Cut.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Hist_Cut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Hist_Cut.Image = My.Resources.Resources.Deliverytruck_50
        Me.Btn_Hist_Cut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Hist_Cut.Name = "Btn_Hist_Cut"
        Me.Btn_Hist_Cut.Size = New System.Drawing.Size(278, 58)
        Me.Btn_Hist_Cut.Text = "2. สินค้า(ตัดเบิก)"
        '
        'Btn_Open_Prd_in_Store
        '
        Me.Btn_Open_Prd_in_Store.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_Prd_in_Store.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_Prd_in_Store.Image = My.Resources.Resources.Stock_Prd_Boxs_01_45
        Me.Btn_Open_Prd_in_Store.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Prd_in_Store.Name = "Btn_Open_Prd_in_Store"
        Me.Btn_Open_Prd_in_Store.Size = New System.Drawing.Size(278, 58)
        Me.Btn_Open_Prd_in_Store.Text = "3. สินค้าคงเหลือภายใน"
        '
        'frm_Storage_Panal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 591)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Storage_Panal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แสดงช่องเก็บสินค้า"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ1.ResumeLayout(False)
        CType(Me.PanelControl2_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2_E.ResumeLayout(False)
        CType(Me.GroupZ5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ5.ResumeLayout(False)
        CType(Me.PanelControl7_Center_B_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7_Center_B_E.ResumeLayout(False)
        CType(Me.GroupZ2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ2.ResumeLayout(False)
        CType(Me.PanelControl6_Right_C_F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6_Right_C_F.ResumeLayout(False)
        CType(Me.GroupZ3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ3.ResumeLayout(False)
        CType(Me.GroupZ6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ6.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2_List_Select, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2_List_Select.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.PanelControl3_Left_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3_Left_D.ResumeLayout(False)
        CType(Me.GroupZ4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ4.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
