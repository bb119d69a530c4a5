Partial Class Frm_Guarantee_Ful_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Guarantee_Ful_Ad))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Txt_EM_Name3 = New System.Windows.Forms.TextBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_ID3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Txt_Type_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Type_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.Txt_EM_Name2 = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_ID2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Add_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.Txt_EM_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type_Dok = New System.Windows.Forms.ComboBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Dok_Persen = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Amout_Day = New DevExpress.XtraEditors.LabelControl()
        Me.Combo3_Amout_Day = New System.Windows.Forms.ComboBox()
        Me.ComboBo1_Type_Cycle = New System.Windows.Forms.ComboBox()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Price_Cycle = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PriceS_Net = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Reset_Cycle = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox2_Cycle = New System.Windows.Forms.ComboBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox1_Persen = New System.Windows.Forms.ComboBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Money_Dow = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PriceS = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Product_Name = New System.Windows.Forms.TextBox()
        Me.Txt_PriceC = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Product_Detail = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Return_Status = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Combo_BookNameControl = New System.Windows.Forms.ComboBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Txt_EM_ID3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Type_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_EM_ID2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_EM_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Add_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1248, 26)
        Me.Lbl_Title.TabIndex = 263
        Me.Lbl_Title.Text = "สร้างใบสัญญาซื้อขาย"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker2)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_Name3)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_ID3)
        Me.GroupControl1.Controls.Add(Me.Txt_Type_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.Txt_Type_ID)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_Name2)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_ID2)
        Me.GroupControl1.Controls.Add(Me.Btn_Reset)
        Me.GroupControl1.Controls.Add(Me.Txt_Add_Name)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.Txt_Add_ID)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.Txt_Bil_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 26)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1248, 197)
        Me.GroupControl1.TabIndex = 264
        Me.GroupControl1.Text = " ข้อมูลเอกสาร"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(736, 36)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl22.TabIndex = 319
        Me.LabelControl22.Text = "เริ่มนับ :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(785, 31)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(215, 25)
        Me.DateTimePicker2.TabIndex = 318
        '
        'Txt_EM_Name3
        '
        Me.Txt_EM_Name3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_EM_Name3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_EM_Name3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_Name3.Location = New System.Drawing.Point(1007, 127)
        Me.Txt_EM_Name3.Multiline = True
        Me.Txt_EM_Name3.Name = "Txt_EM_Name3"
        Me.Txt_EM_Name3.ReadOnly = True
        Me.Txt_EM_Name3.Size = New System.Drawing.Size(210, 27)
        Me.Txt_EM_Name3.TabIndex = 307
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(732, 130)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl20.TabIndex = 305
        Me.LabelControl20.Text = "พยาน2 :"
        '
        'Txt_EM_ID3
        '
        Me.Txt_EM_ID3.EditValue = ""
        Me.Txt_EM_ID3.Location = New System.Drawing.Point(785, 126)
        Me.Txt_EM_ID3.Name = "Txt_EM_ID3"
        Me.Txt_EM_ID3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_ID3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_EM_ID3.Properties.Appearance.Options.UseFont = True
        Me.Txt_EM_ID3.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_EM_ID3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_EM_ID3.Size = New System.Drawing.Size(215, 24)
        Me.Txt_EM_ID3.TabIndex = 306
        '
        'Txt_Type_Name
        '
        Me.Txt_Type_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Type_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Type_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Type_Name.Location = New System.Drawing.Point(344, 157)
        Me.Txt_Type_Name.Multiline = True
        Me.Txt_Type_Name.Name = "Txt_Type_Name"
        Me.Txt_Type_Name.ReadOnly = True
        Me.Txt_Type_Name.Size = New System.Drawing.Size(873, 27)
        Me.Txt_Type_Name.TabIndex = 304
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(27, 165)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl19.TabIndex = 302
        Me.LabelControl19.Text = "ประเภทสินค้า  :"
        '
        'Txt_Type_ID
        '
        Me.Txt_Type_ID.EditValue = ""
        Me.Txt_Type_ID.Location = New System.Drawing.Point(117, 157)
        Me.Txt_Type_ID.Name = "Txt_Type_ID"
        Me.Txt_Type_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Type_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Type_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Type_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Type_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Type_ID.Size = New System.Drawing.Size(220, 24)
        Me.Txt_Type_ID.TabIndex = 303
        '
        'Txt_EM_Name2
        '
        Me.Txt_EM_Name2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_EM_Name2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_EM_Name2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_Name2.Location = New System.Drawing.Point(1007, 96)
        Me.Txt_EM_Name2.Multiline = True
        Me.Txt_EM_Name2.Name = "Txt_EM_Name2"
        Me.Txt_EM_Name2.ReadOnly = True
        Me.Txt_EM_Name2.Size = New System.Drawing.Size(210, 27)
        Me.Txt_EM_Name2.TabIndex = 283
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(732, 99)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl7.TabIndex = 281
        Me.LabelControl7.Text = "พยาน1 :"
        '
        'Txt_EM_ID2
        '
        Me.Txt_EM_ID2.EditValue = ""
        Me.Txt_EM_ID2.Location = New System.Drawing.Point(785, 96)
        Me.Txt_EM_ID2.Name = "Txt_EM_ID2"
        Me.Txt_EM_ID2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_ID2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_EM_ID2.Properties.Appearance.Options.UseFont = True
        Me.Txt_EM_ID2.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_EM_ID2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_EM_ID2.Size = New System.Drawing.Size(215, 24)
        Me.Txt_EM_ID2.TabIndex = 282
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = CType(resources.GetObject("Btn_Reset.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(343, 32)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(70, 26)
        Me.Btn_Reset.TabIndex = 275
        Me.Btn_Reset.Text = "Reset"
        '
        'Txt_Add_Name
        '
        Me.Txt_Add_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Add_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Add_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add_Name.Location = New System.Drawing.Point(343, 63)
        Me.Txt_Add_Name.Multiline = True
        Me.Txt_Add_Name.Name = "Txt_Add_Name"
        Me.Txt_Add_Name.ReadOnly = True
        Me.Txt_Add_Name.Size = New System.Drawing.Size(874, 27)
        Me.Txt_Add_Name.TabIndex = 273
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(344, 94)
        Me.Txt_Cus_Name.Multiline = True
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(363, 27)
        Me.Txt_Cus_Name.TabIndex = 272
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_EM_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_Name.Location = New System.Drawing.Point(342, 125)
        Me.Txt_EM_Name.Multiline = True
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.ReadOnly = True
        Me.Txt_EM_Name.Size = New System.Drawing.Size(365, 27)
        Me.Txt_EM_Name.TabIndex = 271
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(72, 132)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl3.TabIndex = 266
        Me.LabelControl3.Text = "ผู้ขาย :"
        '
        'Txt_EM_ID
        '
        Me.Txt_EM_ID.EditValue = ""
        Me.Txt_EM_ID.Location = New System.Drawing.Point(117, 125)
        Me.Txt_EM_ID.Name = "Txt_EM_ID"
        Me.Txt_EM_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_EM_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_EM_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_EM_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_EM_ID.Size = New System.Drawing.Size(220, 24)
        Me.Txt_EM_ID.TabIndex = 267
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(77, 102)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl4.TabIndex = 264
        Me.LabelControl4.Text = "ผู้ซื้อ :"
        '
        'Txt_Cus_ID
        '
        Me.Txt_Cus_ID.EditValue = ""
        Me.Txt_Cus_ID.Location = New System.Drawing.Point(117, 96)
        Me.Txt_Cus_ID.Name = "Txt_Cus_ID"
        Me.Txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Cus_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Cus_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Cus_ID.Size = New System.Drawing.Size(220, 24)
        Me.Txt_Cus_ID.TabIndex = 265
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(8, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl2.TabIndex = 262
        Me.LabelControl2.Text = "สถานที่ทำเอกสาร :"
        '
        'Txt_Add_ID
        '
        Me.Txt_Add_ID.EditValue = ""
        Me.Txt_Add_ID.Location = New System.Drawing.Point(117, 67)
        Me.Txt_Add_ID.Name = "Txt_Add_ID"
        Me.Txt_Add_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Add_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Add_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Add_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Add_ID.Size = New System.Drawing.Size(220, 24)
        Me.Txt_Add_ID.TabIndex = 263
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(523, 32)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(184, 25)
        Me.DateTimePicker1.TabIndex = 261
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(33, 43)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl1.TabIndex = 258
        Me.LabelControl1.Text = "เลขที่เอกสาร :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(117, 37)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(220, 24)
        Me.Txt_Bil_ID.TabIndex = 259
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(430, 36)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl8.TabIndex = 260
        Me.LabelControl8.Text = "วันที่ทำเอกสาร :"
        '
        'Combo_Type_Dok
        '
        Me.Combo_Type_Dok.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Dok.FormattingEnabled = True
        Me.Combo_Type_Dok.Items.AddRange(New Object() {"ดอกเบี้ยคงที่", "ดอกเบี้ยลดต้นลดดอก"})
        Me.Combo_Type_Dok.Location = New System.Drawing.Point(784, 45)
        Me.Combo_Type_Dok.Name = "Combo_Type_Dok"
        Me.Combo_Type_Dok.Size = New System.Drawing.Size(214, 26)
        Me.Combo_Type_Dok.TabIndex = 324
        Me.Combo_Type_Dok.Text = "ดอกเบี้ยคงที่"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(689, 50)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl25.TabIndex = 323
        Me.LabelControl25.Text = "การคิดดอกเบี้ย :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(1005, 78)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl23.TabIndex = 322
        Me.LabelControl23.Text = " % "
        '
        'Combo_Dok_Persen
        '
        Me.Combo_Dok_Persen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Dok_Persen.FormattingEnabled = True
        Me.Combo_Dok_Persen.Location = New System.Drawing.Point(784, 73)
        Me.Combo_Dok_Persen.Name = "Combo_Dok_Persen"
        Me.Combo_Dok_Persen.Size = New System.Drawing.Size(214, 26)
        Me.Combo_Dok_Persen.TabIndex = 321
        Me.Combo_Dok_Persen.Text = "0.00"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(676, 78)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl24.TabIndex = 320
        Me.LabelControl24.Text = "อัตราดอกเบี้ย / ปี :"
        '
        'Lbl_Amout_Day
        '
        Me.Lbl_Amout_Day.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Amout_Day.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Amout_Day.Appearance.Options.UseFont = True
        Me.Lbl_Amout_Day.Appearance.Options.UseForeColor = True
        Me.Lbl_Amout_Day.Location = New System.Drawing.Point(710, 107)
        Me.Lbl_Amout_Day.Name = "Lbl_Amout_Day"
        Me.Lbl_Amout_Day.Size = New System.Drawing.Size(68, 16)
        Me.Lbl_Amout_Day.TabIndex = 317
        Me.Lbl_Amout_Day.Text = "รอบทุกๆวัน :"
        '
        'Combo3_Amout_Day
        '
        Me.Combo3_Amout_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo3_Amout_Day.FormattingEnabled = True
        Me.Combo3_Amout_Day.Location = New System.Drawing.Point(784, 102)
        Me.Combo3_Amout_Day.Name = "Combo3_Amout_Day"
        Me.Combo3_Amout_Day.Size = New System.Drawing.Size(214, 26)
        Me.Combo3_Amout_Day.TabIndex = 316
        Me.Combo3_Amout_Day.Text = "1"
        '
        'ComboBo1_Type_Cycle
        '
        Me.ComboBo1_Type_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBo1_Type_Cycle.FormattingEnabled = True
        Me.ComboBo1_Type_Cycle.Items.AddRange(New Object() {"รายวัน", "รายเดือน", "รายปี"})
        Me.ComboBo1_Type_Cycle.Location = New System.Drawing.Point(453, 71)
        Me.ComboBo1_Type_Cycle.Name = "ComboBo1_Type_Cycle"
        Me.ComboBo1_Type_Cycle.Size = New System.Drawing.Size(164, 26)
        Me.ComboBo1_Type_Cycle.TabIndex = 315
        Me.ComboBo1_Type_Cycle.Text = "รายเดือน"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(349, 76)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl21.TabIndex = 314
        Me.LabelControl21.Text = "ประเภทการผ่อน  :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(623, 131)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl18.TabIndex = 301
        Me.LabelControl18.Text = "บาท"
        '
        'Txt_Price_Cycle
        '
        Me.Txt_Price_Cycle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Price_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price_Cycle.Location = New System.Drawing.Point(453, 127)
        Me.Txt_Price_Cycle.Multiline = True
        Me.Txt_Price_Cycle.Name = "Txt_Price_Cycle"
        Me.Txt_Price_Cycle.ReadOnly = True
        Me.Txt_Price_Cycle.Size = New System.Drawing.Size(164, 27)
        Me.Txt_Price_Cycle.TabIndex = 300
        Me.Txt_Price_Cycle.Text = "0.00"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(374, 132)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl17.TabIndex = 299
        Me.LabelControl17.Text = "ชำระค่างวด  :"
        '
        'Txt_PriceS_Net
        '
        Me.Txt_PriceS_Net.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_PriceS_Net.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PriceS_Net.Location = New System.Drawing.Point(114, 131)
        Me.Txt_PriceS_Net.Multiline = True
        Me.Txt_PriceS_Net.Name = "Txt_PriceS_Net"
        Me.Txt_PriceS_Net.ReadOnly = True
        Me.Txt_PriceS_Net.Size = New System.Drawing.Size(220, 28)
        Me.Txt_PriceS_Net.TabIndex = 298
        Me.Txt_PriceS_Net.Text = "0.00"
        Me.Txt_PriceS_Net.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(61, 137)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl16.TabIndex = 297
        Me.LabelControl16.Text = "เงินต้น  :"
        '
        'Btn_Reset_Cycle
        '
        Me.Btn_Reset_Cycle.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset_Cycle.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reset_Cycle.Appearance.Options.UseFont = True
        Me.Btn_Reset_Cycle.Appearance.Options.UseForeColor = True
        Me.Btn_Reset_Cycle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset_Cycle.ImageOptions.Image = CType(resources.GetObject("Btn_Reset_Cycle.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset_Cycle.Location = New System.Drawing.Point(1045, 48)
        Me.Btn_Reset_Cycle.Name = "Btn_Reset_Cycle"
        Me.Btn_Reset_Cycle.Size = New System.Drawing.Size(158, 55)
        Me.Btn_Reset_Cycle.TabIndex = 296
        Me.Btn_Reset_Cycle.Text = "แสดงงวดชำระ"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(623, 104)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl15.TabIndex = 295
        Me.LabelControl15.Text = "งวด"
        '
        'ComboBox2_Cycle
        '
        Me.ComboBox2_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2_Cycle.FormattingEnabled = True
        Me.ComboBox2_Cycle.Location = New System.Drawing.Point(453, 99)
        Me.ComboBox2_Cycle.Name = "ComboBox2_Cycle"
        Me.ComboBox2_Cycle.Size = New System.Drawing.Size(164, 26)
        Me.ComboBox2_Cycle.TabIndex = 294
        Me.ComboBox2_Cycle.Text = "12"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(379, 104)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl14.TabIndex = 293
        Me.LabelControl14.Text = "จำนวนงวด  :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(623, 51)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl12.TabIndex = 292
        Me.LabelControl12.Text = " %"
        '
        'ComboBox1_Persen
        '
        Me.ComboBox1_Persen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1_Persen.FormattingEnabled = True
        Me.ComboBox1_Persen.Location = New System.Drawing.Point(453, 43)
        Me.ComboBox1_Persen.Name = "ComboBox1_Persen"
        Me.ComboBox1_Persen.Size = New System.Drawing.Size(164, 26)
        Me.ComboBox1_Persen.TabIndex = 291
        Me.ComboBox1_Persen.Text = "0"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(353, 48)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl11.TabIndex = 290
        Me.LabelControl11.Text = "+ เปอร์เซ็นราคา :"
        '
        'Txt_Money_Dow
        '
        Me.Txt_Money_Dow.BackColor = System.Drawing.Color.White
        Me.Txt_Money_Dow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money_Dow.Location = New System.Drawing.Point(114, 101)
        Me.Txt_Money_Dow.Multiline = True
        Me.Txt_Money_Dow.Name = "Txt_Money_Dow"
        Me.Txt_Money_Dow.Size = New System.Drawing.Size(220, 28)
        Me.Txt_Money_Dow.TabIndex = 289
        Me.Txt_Money_Dow.Text = "0"
        Me.Txt_Money_Dow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(49, 106)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl10.TabIndex = 288
        Me.LabelControl10.Text = "เงินดาวน์  :"
        '
        'Txt_PriceS
        '
        Me.Txt_PriceS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_PriceS.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PriceS.Location = New System.Drawing.Point(114, 71)
        Me.Txt_PriceS.Multiline = True
        Me.Txt_PriceS.Name = "Txt_PriceS"
        Me.Txt_PriceS.ReadOnly = True
        Me.Txt_PriceS.Size = New System.Drawing.Size(220, 28)
        Me.Txt_PriceS.TabIndex = 287
        Me.Txt_PriceS.Text = "0.00"
        Me.Txt_PriceS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(47, 76)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl9.TabIndex = 286
        Me.LabelControl9.Text = "ราคาขาย  :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(50, 17)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl5.TabIndex = 285
        Me.LabelControl5.Text = "ชื่อสินค้า  :"
        '
        'Txt_Product_Name
        '
        Me.Txt_Product_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Product_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Product_Name.Location = New System.Drawing.Point(115, 11)
        Me.Txt_Product_Name.Multiline = True
        Me.Txt_Product_Name.Name = "Txt_Product_Name"
        Me.Txt_Product_Name.Size = New System.Drawing.Size(220, 28)
        Me.Txt_Product_Name.TabIndex = 284
        '
        'Txt_PriceC
        '
        Me.Txt_PriceC.BackColor = System.Drawing.Color.White
        Me.Txt_PriceC.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PriceC.Location = New System.Drawing.Point(115, 41)
        Me.Txt_PriceC.Multiline = True
        Me.Txt_PriceC.Name = "Txt_PriceC"
        Me.Txt_PriceC.Size = New System.Drawing.Size(220, 28)
        Me.Txt_PriceC.TabIndex = 277
        Me.Txt_PriceC.Text = "0.00"
        Me.Txt_PriceC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(23, 46)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl6.TabIndex = 276
        Me.LabelControl6.Text = "ราคาทุนสินค้า  :"
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.Location = New System.Drawing.Point(1000, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(205, 47)
        Me.btn_Save.TabIndex = 274
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.DataGridView1)
        Me.GroupControl2.Controls.Add(Me.PanelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 229)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1248, 504)
        Me.GroupControl2.TabIndex = 265
        Me.GroupControl2.Text = "การผ่อนชำระ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 191)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1244, 311)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.HeaderText = "งวดที่"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.FillWeight = 160.0!
        Me.Column3.HeaderText = "วันที่"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column4.FillWeight = 160.0!
        Me.Column4.HeaderText = "เงินต้น"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.FillWeight = 160.0!
        Me.Column5.HeaderText = "ดอกเบี้ย %"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column6.FillWeight = 160.0!
        Me.Column6.HeaderText = "ดอกเบี้ย"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column7.FillWeight = 160.0!
        Me.Column7.HeaderText = "ตัดเงินต้น"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column8.FillWeight = 160.0!
        Me.Column8.HeaderText = "ชำระค่างวด"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column9.FillWeight = 160.0!
        Me.Column9.HeaderText = "เงินต้นคงเหลือ"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.HeaderText = "สถานะ"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Txt_Product_Detail)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.Txt_Product_Name)
        Me.PanelControl2.Controls.Add(Me.Combo_Type_Dok)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.LabelControl25)
        Me.PanelControl2.Controls.Add(Me.Txt_PriceC)
        Me.PanelControl2.Controls.Add(Me.LabelControl23)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.Combo_Dok_Persen)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LabelControl24)
        Me.PanelControl2.Controls.Add(Me.Txt_PriceS)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.Txt_Money_Dow)
        Me.PanelControl2.Controls.Add(Me.Lbl_Amout_Day)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.Combo3_Amout_Day)
        Me.PanelControl2.Controls.Add(Me.ComboBox1_Persen)
        Me.PanelControl2.Controls.Add(Me.ComboBo1_Type_Cycle)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.LabelControl21)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.ComboBox2_Cycle)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.Btn_Reset_Cycle)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.Txt_PriceS_Net)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.Txt_Price_Cycle)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 24)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1244, 167)
        Me.PanelControl2.TabIndex = 267
        '
        'Txt_Product_Detail
        '
        Me.Txt_Product_Detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Product_Detail.BackColor = System.Drawing.Color.White
        Me.Txt_Product_Detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Product_Detail.Location = New System.Drawing.Point(453, 11)
        Me.Txt_Product_Detail.Multiline = True
        Me.Txt_Product_Detail.Name = "Txt_Product_Detail"
        Me.Txt_Product_Detail.Size = New System.Drawing.Size(429, 28)
        Me.Txt_Product_Detail.TabIndex = 325
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(342, 17)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(105, 16)
        Me.LabelControl13.TabIndex = 326
        Me.LabelControl13.Text = "รายละเอียดสินค้า  :"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Return_Status})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(348, 58)
        '
        'Btn_Return_Status
        '
        Me.Btn_Return_Status.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Return_Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Return_Status.Image = My.Resources.Resources.Reset1
        Me.Btn_Return_Status.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Return_Status.Name = "Btn_Return_Status"
        Me.Btn_Return_Status.Size = New System.Drawing.Size(347, 54)
        Me.Btn_Return_Status.Text = "Return คืนสถานะเป็น ( ค้างชำระ )"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Combo_BookNameControl)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 733)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1248, 60)
        Me.PanelControl1.TabIndex = 266
        '
        'Combo_BookNameControl
        '
        Me.Combo_BookNameControl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_BookNameControl.FormattingEnabled = True
        Me.Combo_BookNameControl.Location = New System.Drawing.Point(116, 5)
        Me.Combo_BookNameControl.Name = "Combo_BookNameControl"
        Me.Combo_BookNameControl.Size = New System.Drawing.Size(284, 26)
        Me.Combo_BookNameControl.TabIndex = 321
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(25, 10)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl26.TabIndex = 320
        Me.LabelControl26.Text = "บัญชีควบคุม  :"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 223)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1248, 6)
        Me.SplitterControl1.TabIndex = 268
        Me.SplitterControl1.TabStop = False
        '
        'Frm_Guarantee_Ful_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 793)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "Frm_Guarantee_Ful_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการสัญญา"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Txt_EM_ID3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Type_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_EM_ID2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_EM_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Add_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
