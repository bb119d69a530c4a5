Partial Class frm_invoice_ad
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_invoice_ad))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Txt_Title = New System.Windows.Forms.TextBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_CusAdd = New System.Windows.Forms.TextBox()
        Me.Txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_CusName = New System.Windows.Forms.TextBox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Add = New System.Windows.Forms.TextBox()
        Me.Txt_Shop_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type_Vat_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type_Sale = New System.Windows.Forms.ComboBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_Id_Form = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Vat_Persen = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Ad_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.Combo_Prd_Detail = New System.Windows.Forms.ComboBox()
        Me.Combo_Prd_Unit = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_T_Price = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Discout = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Price = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Qty = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_EM_Money = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Combo_Approve = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Ex_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Next_vat = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.Txt_Total_PriceNext = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Discount = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Txt_Bil_Id_Form.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt_Title
        '
        Me.Txt_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Txt_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Title.Font = New System.Drawing.Font("JasmineUPC", 25.8!, System.Drawing.FontStyle.Bold)
        Me.Txt_Title.ForeColor = System.Drawing.Color.White
        Me.Txt_Title.Location = New System.Drawing.Point(0, 0)
        Me.Txt_Title.Multiline = True
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.ReadOnly = True
        Me.Txt_Title.Size = New System.Drawing.Size(1196, 36)
        Me.Txt_Title.TabIndex = 54
        Me.Txt_Title.Text = "ใบส่งของ/ใบกำกับภาษี/ใบเสร็จรับเงิน"
        Me.Txt_Title.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 36)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1196, 237)
        Me.PanelControl2.TabIndex = 274
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Txt_CusAdd)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.Txt_CusName)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 114)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(759, 121)
        Me.GroupControl1.TabIndex = 268
        Me.GroupControl1.Text = " 2. ข้อมูลลูกค้า"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(41, 68)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 18)
        Me.LabelControl3.TabIndex = 269
        Me.LabelControl3.Text = "ที่อยู่ :"
        '
        'Txt_CusAdd
        '
        Me.Txt_CusAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_CusAdd.BackColor = System.Drawing.Color.White
        Me.Txt_CusAdd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CusAdd.Location = New System.Drawing.Point(93, 63)
        Me.Txt_CusAdd.Multiline = True
        Me.Txt_CusAdd.Name = "Txt_CusAdd"
        Me.Txt_CusAdd.ReadOnly = True
        Me.Txt_CusAdd.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_CusAdd.Size = New System.Drawing.Size(648, 53)
        Me.Txt_CusAdd.TabIndex = 268
        '
        'Txt_Cus_ID
        '
        Me.Txt_Cus_ID.EditValue = ""
        Me.Txt_Cus_ID.Location = New System.Drawing.Point(93, 31)
        Me.Txt_Cus_ID.Name = "Txt_Cus_ID"
        Me.Txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Cus_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Cus_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Cus_ID.Size = New System.Drawing.Size(175, 26)
        Me.Txt_Cus_ID.TabIndex = 266
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(11, 33)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl2.TabIndex = 265
        Me.LabelControl2.Text = "รหัสลูกค้า :"
        '
        'Txt_CusName
        '
        Me.Txt_CusName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_CusName.BackColor = System.Drawing.Color.White
        Me.Txt_CusName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_CusName.Location = New System.Drawing.Point(274, 31)
        Me.Txt_CusName.Multiline = True
        Me.Txt_CusName.Name = "Txt_CusName"
        Me.Txt_CusName.ReadOnly = True
        Me.Txt_CusName.Size = New System.Drawing.Size(467, 25)
        Me.Txt_CusName.TabIndex = 267
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.LabelControl23)
        Me.GroupControl4.Controls.Add(Me.Txt_Shop_Add)
        Me.GroupControl4.Controls.Add(Me.Txt_Shop_ID)
        Me.GroupControl4.Controls.Add(Me.LabelControl24)
        Me.GroupControl4.Controls.Add(Me.Txt_Shop_Name)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(759, 112)
        Me.GroupControl4.TabIndex = 270
        Me.GroupControl4.Text = " 1. ออกในนามหน้าร้าน"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(19, 68)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl23.TabIndex = 269
        Me.LabelControl23.Text = "ที่อยู่ร้าน :"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Add.BackColor = System.Drawing.Color.White
        Me.Txt_Shop_Add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Add.Location = New System.Drawing.Point(93, 63)
        Me.Txt_Shop_Add.Multiline = True
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.ReadOnly = True
        Me.Txt_Shop_Add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Shop_Add.Size = New System.Drawing.Size(648, 41)
        Me.Txt_Shop_Add.TabIndex = 268
        '
        'Txt_Shop_ID
        '
        Me.Txt_Shop_ID.EditValue = ""
        Me.Txt_Shop_ID.Enabled = False
        Me.Txt_Shop_ID.Location = New System.Drawing.Point(93, 31)
        Me.Txt_Shop_ID.Name = "Txt_Shop_ID"
        Me.Txt_Shop_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Shop_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Shop_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Shop_ID.Size = New System.Drawing.Size(175, 26)
        Me.Txt_Shop_ID.TabIndex = 266
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(22, 33)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl24.TabIndex = 265
        Me.LabelControl24.Text = "หน้าร้าน :"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(274, 31)
        Me.Txt_Shop_Name.Multiline = True
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.ReadOnly = True
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(467, 25)
        Me.Txt_Shop_Name.TabIndex = 267
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.Combo_Type_Vat_Name)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.Combo_Type_Sale)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.Txt_Bil_Id_Form)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.Combo_Vat_Persen)
        Me.GroupControl2.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.Txt_Bil_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(761, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(433, 233)
        Me.GroupControl2.TabIndex = 269
        Me.GroupControl2.Text = " 3. ข้อมูลบิลเอกสาร"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(39, 158)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl5.TabIndex = 267
        Me.LabelControl5.Text = "ชนิดภาษี :"
        '
        'Combo_Type_Vat_Name
        '
        Me.Combo_Type_Vat_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Type_Vat_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type_Vat_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type_Vat_Name.BackColor = System.Drawing.Color.White
        Me.Combo_Type_Vat_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Vat_Name.ForeColor = System.Drawing.Color.Black
        Me.Combo_Type_Vat_Name.FormattingEnabled = True
        Me.Combo_Type_Vat_Name.Items.AddRange(New Object() {"สินค้ารวมภาษี", "สินค้าไม่รวมภาษี"})
        Me.Combo_Type_Vat_Name.Location = New System.Drawing.Point(109, 155)
        Me.Combo_Type_Vat_Name.Name = "Combo_Type_Vat_Name"
        Me.Combo_Type_Vat_Name.Size = New System.Drawing.Size(294, 25)
        Me.Combo_Type_Vat_Name.TabIndex = 266
        Me.Combo_Type_Vat_Name.Text = "สินค้ารวมภาษี"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(21, 127)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl6.TabIndex = 265
        Me.LabelControl6.Text = "การชำระเงิน :"
        '
        'Combo_Type_Sale
        '
        Me.Combo_Type_Sale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Type_Sale.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type_Sale.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type_Sale.BackColor = System.Drawing.Color.White
        Me.Combo_Type_Sale.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Sale.ForeColor = System.Drawing.Color.Black
        Me.Combo_Type_Sale.FormattingEnabled = True
        Me.Combo_Type_Sale.Items.AddRange(New Object() {"เงินสด", "เช็ค"})
        Me.Combo_Type_Sale.Location = New System.Drawing.Point(109, 124)
        Me.Combo_Type_Sale.Name = "Combo_Type_Sale"
        Me.Combo_Type_Sale.Size = New System.Drawing.Size(294, 25)
        Me.Combo_Type_Sale.TabIndex = 264
        Me.Combo_Type_Sale.Text = "เงินสด"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(34, 189)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 18)
        Me.LabelControl7.TabIndex = 269
        Me.LabelControl7.Text = "อัตราภาษี :"
        '
        'Txt_Bil_Id_Form
        '
        Me.Txt_Bil_Id_Form.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Bil_Id_Form.EditValue = ""
        Me.Txt_Bil_Id_Form.Location = New System.Drawing.Point(109, 92)
        Me.Txt_Bil_Id_Form.Name = "Txt_Bil_Id_Form"
        Me.Txt_Bil_Id_Form.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bil_Id_Form.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_Id_Form.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_Id_Form.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_Id_Form.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_Id_Form.Size = New System.Drawing.Size(294, 26)
        Me.Txt_Bil_Id_Form.TabIndex = 263
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(54, 97)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl4.TabIndex = 262
        Me.LabelControl4.Text = "อ้างถึง :"
        '
        'Combo_Vat_Persen
        '
        Me.Combo_Vat_Persen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Vat_Persen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Vat_Persen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Vat_Persen.BackColor = System.Drawing.Color.White
        Me.Combo_Vat_Persen.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Vat_Persen.ForeColor = System.Drawing.Color.Black
        Me.Combo_Vat_Persen.FormattingEnabled = True
        Me.Combo_Vat_Persen.Location = New System.Drawing.Point(108, 186)
        Me.Combo_Vat_Persen.Name = "Combo_Vat_Persen"
        Me.Combo_Vat_Persen.Size = New System.Drawing.Size(295, 24)
        Me.Combo_Vat_Persen.TabIndex = 268
        Me.Combo_Vat_Persen.Text = "7"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(109, 62)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(294, 25)
        Me.DateTimePicker1.TabIndex = 261
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(21, 68)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl8.TabIndex = 260
        Me.LabelControl8.Text = "วันที่เอกสาร :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(109, 31)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(294, 26)
        Me.Txt_Bil_ID.TabIndex = 259
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 18)
        Me.LabelControl1.TabIndex = 258
        Me.LabelControl1.Text = "เลขที่เอกสาร :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(406, 188)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(22, 17)
        Me.LabelControl16.TabIndex = 268
        Me.LabelControl16.Text = " % "
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Btn_Ad_Prd)
        Me.PanelControl3.Controls.Add(Me.Combo_Prd_Detail)
        Me.PanelControl3.Controls.Add(Me.Combo_Prd_Unit)
        Me.PanelControl3.Controls.Add(Me.Txt_Prd_T_Price)
        Me.PanelControl3.Controls.Add(Me.Txt_Prd_Discout)
        Me.PanelControl3.Controls.Add(Me.Txt_Prd_Price)
        Me.PanelControl3.Controls.Add(Me.Txt_Prd_Qty)
        Me.PanelControl3.Controls.Add(Me.Txt_Prd_ID)
        Me.PanelControl3.Controls.Add(Me.LabelControl22)
        Me.PanelControl3.Controls.Add(Me.LabelControl21)
        Me.PanelControl3.Controls.Add(Me.LabelControl20)
        Me.PanelControl3.Controls.Add(Me.LabelControl19)
        Me.PanelControl3.Controls.Add(Me.LabelControl13)
        Me.PanelControl3.Controls.Add(Me.LabelControl12)
        Me.PanelControl3.Controls.Add(Me.LabelControl11)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 273)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1196, 65)
        Me.PanelControl3.TabIndex = 275
        '
        'Btn_Ad_Prd
        '
        Me.Btn_Ad_Prd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Ad_Prd.Appearance.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Prd.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_Prd.Appearance.Options.UseFont = True
        Me.Btn_Ad_Prd.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad_Prd.ImageOptions.Image = CType(resources.GetObject("Btn_Ad_Prd.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Ad_Prd.Location = New System.Drawing.Point(1063, 23)
        Me.Btn_Ad_Prd.Name = "Btn_Ad_Prd"
        Me.Btn_Ad_Prd.Size = New System.Drawing.Size(112, 37)
        Me.Btn_Ad_Prd.TabIndex = 283
        Me.Btn_Ad_Prd.Text = "+ เพิ่ม"
        '
        'Combo_Prd_Detail
        '
        Me.Combo_Prd_Detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Prd_Detail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Prd_Detail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Prd_Detail.BackColor = System.Drawing.Color.White
        Me.Combo_Prd_Detail.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Prd_Detail.ForeColor = System.Drawing.Color.Black
        Me.Combo_Prd_Detail.FormattingEnabled = True
        Me.Combo_Prd_Detail.Location = New System.Drawing.Point(167, 31)
        Me.Combo_Prd_Detail.Name = "Combo_Prd_Detail"
        Me.Combo_Prd_Detail.Size = New System.Drawing.Size(283, 27)
        Me.Combo_Prd_Detail.TabIndex = 282
        '
        'Combo_Prd_Unit
        '
        Me.Combo_Prd_Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Prd_Unit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Prd_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Prd_Unit.BackColor = System.Drawing.Color.White
        Me.Combo_Prd_Unit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Prd_Unit.ForeColor = System.Drawing.Color.Black
        Me.Combo_Prd_Unit.FormattingEnabled = True
        Me.Combo_Prd_Unit.Location = New System.Drawing.Point(552, 31)
        Me.Combo_Prd_Unit.Name = "Combo_Prd_Unit"
        Me.Combo_Prd_Unit.Size = New System.Drawing.Size(116, 27)
        Me.Combo_Prd_Unit.TabIndex = 268
        Me.Combo_Prd_Unit.Text = "-"
        '
        'Txt_Prd_T_Price
        '
        Me.Txt_Prd_T_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Prd_T_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_T_Price.Location = New System.Drawing.Point(911, 30)
        Me.Txt_Prd_T_Price.Name = "Txt_Prd_T_Price"
        Me.Txt_Prd_T_Price.Size = New System.Drawing.Size(146, 27)
        Me.Txt_Prd_T_Price.TabIndex = 281
        Me.Txt_Prd_T_Price.Text = "0.00"
        Me.Txt_Prd_T_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Prd_Discout
        '
        Me.Txt_Prd_Discout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Prd_Discout.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Discout.Location = New System.Drawing.Point(797, 30)
        Me.Txt_Prd_Discout.Name = "Txt_Prd_Discout"
        Me.Txt_Prd_Discout.Size = New System.Drawing.Size(108, 27)
        Me.Txt_Prd_Discout.TabIndex = 280
        Me.Txt_Prd_Discout.Text = "0.00"
        Me.Txt_Prd_Discout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Prd_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Price.Location = New System.Drawing.Point(675, 30)
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.Size = New System.Drawing.Size(116, 27)
        Me.Txt_Prd_Price.TabIndex = 279
        Me.Txt_Prd_Price.Text = "0.00"
        Me.Txt_Prd_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Prd_Qty
        '
        Me.Txt_Prd_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Prd_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Qty.Location = New System.Drawing.Point(456, 30)
        Me.Txt_Prd_Qty.Name = "Txt_Prd_Qty"
        Me.Txt_Prd_Qty.Size = New System.Drawing.Size(90, 27)
        Me.Txt_Prd_Qty.TabIndex = 278
        Me.Txt_Prd_Qty.Text = "1"
        Me.Txt_Prd_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Prd_ID
        '
        Me.Txt_Prd_ID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_ID.Location = New System.Drawing.Point(15, 30)
        Me.Txt_Prd_ID.Name = "Txt_Prd_ID"
        Me.Txt_Prd_ID.Size = New System.Drawing.Size(146, 27)
        Me.Txt_Prd_ID.TabIndex = 277
        Me.Txt_Prd_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(959, 6)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl22.TabIndex = 276
        Me.LabelControl22.Text = "รวมเงิน"
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(822, 6)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl21.TabIndex = 275
        Me.LabelControl21.Text = "ส่วนลด"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(692, 6)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl20.TabIndex = 274
        Me.LabelControl20.Text = "ราคา/หนวย"
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(578, 6)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(53, 18)
        Me.LabelControl19.TabIndex = 273
        Me.LabelControl19.Text = "หน่วยนับ"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(482, 6)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(40, 18)
        Me.LabelControl13.TabIndex = 272
        Me.LabelControl13.Text = "จำนวน"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(276, 6)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl12.TabIndex = 271
        Me.LabelControl12.Text = "รายการสินค้า"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(43, 6)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl11.TabIndex = 270
        Me.LabelControl11.Text = "รหัสสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.Combo_EM_Money)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Combo_Approve)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_Qty)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_Ex_Vat)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_Next_vat)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.Txt_Vat)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_PriceNext)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_Discount)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.Txt_Remark)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 617)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1196, 184)
        Me.PanelControl1.TabIndex = 276
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(921, 128)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl25.TabIndex = 287
        Me.LabelControl25.Text = "ภาษีมูลค่าเพิ่ม  :"
        '
        'Combo_EM_Money
        '
        Me.Combo_EM_Money.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_EM_Money.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_EM_Money.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EM_Money.BackColor = System.Drawing.Color.White
        Me.Combo_EM_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_EM_Money.ForeColor = System.Drawing.Color.Black
        Me.Combo_EM_Money.FormattingEnabled = True
        Me.Combo_EM_Money.Location = New System.Drawing.Point(84, 72)
        Me.Combo_EM_Money.Name = "Combo_EM_Money"
        Me.Combo_EM_Money.Size = New System.Drawing.Size(366, 26)
        Me.Combo_EM_Money.TabIndex = 286
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(22, 78)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 16)
        Me.Label2.TabIndex = 285
        Me.Label2.Text = "ผู้รับเงิน :"
        '
        'Combo_Approve
        '
        Me.Combo_Approve.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Approve.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Approve.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Approve.BackColor = System.Drawing.Color.White
        Me.Combo_Approve.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Approve.ForeColor = System.Drawing.Color.Black
        Me.Combo_Approve.FormattingEnabled = True
        Me.Combo_Approve.Location = New System.Drawing.Point(84, 39)
        Me.Combo_Approve.Name = "Combo_Approve"
        Me.Combo_Approve.Size = New System.Drawing.Size(366, 26)
        Me.Combo_Approve.TabIndex = 284
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label1.Location = New System.Drawing.Point(22, 45)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 16)
        Me.Label1.TabIndex = 278
        Me.Label1.Text = "ผู้อนุมัติ :"
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(610, 131)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(194, 44)
        Me.btn_Save.TabIndex = 277
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(610, 5)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.ReadOnly = True
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(194, 27)
        Me.Txt_Total_Qty.TabIndex = 276
        Me.Txt_Total_Qty.Text = "0.00"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(532, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl9.TabIndex = 275
        Me.LabelControl9.Text = "รวมจำนวน :"
        '
        'Txt_Total_Ex_Vat
        '
        Me.Txt_Total_Ex_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Ex_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Ex_Vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Ex_Vat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Ex_Vat.Location = New System.Drawing.Point(1028, 93)
        Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
        Me.Txt_Total_Ex_Vat.ReadOnly = True
        Me.Txt_Total_Ex_Vat.Size = New System.Drawing.Size(156, 27)
        Me.Txt_Total_Ex_Vat.TabIndex = 274
        Me.Txt_Total_Ex_Vat.Text = "0.00"
        Me.Txt_Total_Ex_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(897, 98)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(125, 18)
        Me.LabelControl18.TabIndex = 273
        Me.LabelControl18.Text = "รวมมูลค่าก่อนภาษี  :"
        '
        'Txt_Total_Next_vat
        '
        Me.Txt_Total_Next_vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Next_vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Next_vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Next_vat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Next_vat.Location = New System.Drawing.Point(1028, 152)
        Me.Txt_Total_Next_vat.Name = "Txt_Total_Next_vat"
        Me.Txt_Total_Next_vat.ReadOnly = True
        Me.Txt_Total_Next_vat.Size = New System.Drawing.Size(156, 27)
        Me.Txt_Total_Next_vat.TabIndex = 271
        Me.Txt_Total_Next_vat.Text = "0.00"
        Me.Txt_Total_Next_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(870, 157)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(152, 18)
        Me.LabelControl17.TabIndex = 270
        Me.LabelControl17.Text = "มูลค่ารวมภาษีมูลค่าเพิ่ม :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Vat.Location = New System.Drawing.Point(1028, 123)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(156, 27)
        Me.Txt_Vat.TabIndex = 269
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Total_PriceNext
        '
        Me.Txt_Total_PriceNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_PriceNext.BackColor = System.Drawing.Color.White
        Me.Txt_Total_PriceNext.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_PriceNext.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_PriceNext.Location = New System.Drawing.Point(1028, 63)
        Me.Txt_Total_PriceNext.Name = "Txt_Total_PriceNext"
        Me.Txt_Total_PriceNext.ReadOnly = True
        Me.Txt_Total_PriceNext.Size = New System.Drawing.Size(156, 27)
        Me.Txt_Total_PriceNext.TabIndex = 267
        Me.Txt_Total_PriceNext.Text = "0.00"
        Me.Txt_Total_PriceNext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(887, 68)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl15.TabIndex = 266
        Me.LabelControl15.Text = "รวมมูลค่าหลังส่วนลด :"
        '
        'Txt_Total_Discount
        '
        Me.Txt_Total_Discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Discount.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Discount.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Discount.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Discount.Location = New System.Drawing.Point(1028, 34)
        Me.Txt_Total_Discount.Name = "Txt_Total_Discount"
        Me.Txt_Total_Discount.ReadOnly = True
        Me.Txt_Total_Discount.Size = New System.Drawing.Size(156, 27)
        Me.Txt_Total_Discount.TabIndex = 265
        Me.Txt_Total_Discount.Text = "0.00"
        Me.Txt_Total_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(947, 39)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl14.TabIndex = 264
        Me.LabelControl14.Text = "รวมส่วนลด :"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price.Location = New System.Drawing.Point(1028, 5)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(156, 27)
        Me.Txt_Total_Price.TabIndex = 263
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(961, 10)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl10.TabIndex = 262
        Me.LabelControl10.Text = "รวมราคา :"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(84, 5)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(367, 27)
        Me.Txt_Remark.TabIndex = 261
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(12, 11)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 16)
        Me.Label14.TabIndex = 260
        Me.Label14.Text = "หมายเหตุ :"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.DataGridView1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 338)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1196, 279)
        Me.GroupControl3.TabIndex = 277
        Me.GroupControl3.Text = " 4. รายการสินค้าและบริการ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DeepSkyBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(2, 24)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1192, 253)
        Me.DataGridView1.TabIndex = 115
        '
        'frm_invoice_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 801)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Txt_Title)
        Me.Name = "frm_invoice_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ออกใบกำกับภาษี"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.Txt_Bil_Id_Form.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
