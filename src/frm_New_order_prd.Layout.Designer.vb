Partial Class frm_New_order_prd
    Inherits DevExpress.XtraEditors.XtraForm

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับ Windows Form Designer
    'สามารถแก้ไขได้โดยใช้ Windows Form Designer  
    'ห้ามแก้ไขด้วยตัวแก้ไขโค้ด
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_order_prd))
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Order_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_DL_Name = New System.Windows.Forms.TextBox()
        Me.txt_DL_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_DL_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_TaxID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_shp_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Shp_TaxID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_grp = New System.Windows.Forms.ComboBox()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Show_Pic = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Search = New DevExpress.XtraEditors.ButtonEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView_Prd = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView_prd_Pic = New System.Windows.Forms.ListView()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Vat_Type = New System.Windows.Forms.ComboBox()
        Me.txt_Total_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Cos_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.btn_del = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.txt_Order_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.Chk_Show_Pic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Search.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(10, 30)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl18.TabIndex = 39
        Me.LabelControl18.Text = "เลขที่หน้าร้าน"
        '
        'Lbl_DL_Email
        '
        Me.Lbl_DL_Email.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Email.Appearance.Options.UseFont = True
        Me.Lbl_DL_Email.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Email.Location = New System.Drawing.Point(587, 57)
        Me.Lbl_DL_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_Email.Name = "Lbl_DL_Email"
        Me.Lbl_DL_Email.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Email.TabIndex = 43
        Me.Lbl_DL_Email.Text = "xxx"
        '
        'Lbl_DL_Phone
        '
        Me.Lbl_DL_Phone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Phone.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Phone.Appearance.Options.UseFont = True
        Me.Lbl_DL_Phone.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Phone.Location = New System.Drawing.Point(558, 30)
        Me.Lbl_DL_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_Phone.Name = "Lbl_DL_Phone"
        Me.Lbl_DL_Phone.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Phone.TabIndex = 42
        Me.Lbl_DL_Phone.Text = "xxx"
        '
        'txt_Order_ID
        '
        Me.txt_Order_ID.Location = New System.Drawing.Point(124, 71)
        Me.txt_Order_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Order_ID.Name = "txt_Order_ID"
        Me.txt_Order_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Order_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Order_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Order_ID.Size = New System.Drawing.Size(241, 24)
        Me.txt_Order_ID.TabIndex = 37
        Me.txt_Order_ID.ToolTip = "Auto number"
        '
        'txt_DL_Name
        '
        Me.txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Name.Location = New System.Drawing.Point(524, 70)
        Me.txt_DL_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Name.Name = "txt_DL_Name"
        Me.txt_DL_Name.Size = New System.Drawing.Size(327, 25)
        Me.txt_DL_Name.TabIndex = 36
        '
        'txt_DL_ID
        '
        Me.txt_DL_ID.Location = New System.Drawing.Point(524, 36)
        Me.txt_DL_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_ID.Name = "txt_DL_ID"
        Me.txt_DL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_DL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_DL_ID.Size = New System.Drawing.Size(183, 24)
        Me.txt_DL_ID.TabIndex = 30
        Me.txt_DL_ID.ToolTip = "เลือกข้อมูลผู้จำหน่าย"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(442, 75)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl4.TabIndex = 35
        Me.LabelControl4.Text = "ชื่อผู้จำหน่าย :"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_Address2)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_TaxID)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_Email)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_Phone)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_Address)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_Name)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_id)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(902, 121)
        Me.GroupControl1.TabIndex = 0
        '
        'Lbl_DL_Address2
        '
        Me.Lbl_DL_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Address2.Appearance.Options.UseFont = True
        Me.Lbl_DL_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Address2.Location = New System.Drawing.Point(335, 85)
        Me.Lbl_DL_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_Address2.Name = "Lbl_DL_Address2"
        Me.Lbl_DL_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Address2.TabIndex = 54
        Me.Lbl_DL_Address2.Text = "xxx"
        '
        'Lbl_DL_TaxID
        '
        Me.Lbl_DL_TaxID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_TaxID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_TaxID.Appearance.Options.UseFont = True
        Me.Lbl_DL_TaxID.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_TaxID.Location = New System.Drawing.Point(643, 84)
        Me.Lbl_DL_TaxID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_TaxID.Name = "Lbl_DL_TaxID"
        Me.Lbl_DL_TaxID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_TaxID.TabIndex = 53
        Me.Lbl_DL_TaxID.Text = "xxx"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(597, 84)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl21.TabIndex = 52
        Me.LabelControl21.Text = "TaxID"
        '
        'Lbl_DL_Address
        '
        Me.Lbl_DL_Address.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Address.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Address.Appearance.Options.UseFont = True
        Me.Lbl_DL_Address.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Address.Location = New System.Drawing.Point(51, 85)
        Me.Lbl_DL_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_Address.Name = "Lbl_DL_Address"
        Me.Lbl_DL_Address.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Address.TabIndex = 41
        Me.Lbl_DL_Address.Text = "xxx"
        '
        'Lbl_DL_Name
        '
        Me.Lbl_DL_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Name.Appearance.Options.UseFont = True
        Me.Lbl_DL_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Name.Location = New System.Drawing.Point(51, 58)
        Me.Lbl_DL_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_Name.Name = "Lbl_DL_Name"
        Me.Lbl_DL_Name.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Name.TabIndex = 40
        Me.Lbl_DL_Name.Text = "xxx"
        '
        'Lbl_DL_id
        '
        Me.Lbl_DL_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_id.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_id.Appearance.Options.UseFont = True
        Me.Lbl_DL_id.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_id.Location = New System.Drawing.Point(51, 31)
        Me.Lbl_DL_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DL_id.Name = "Lbl_DL_id"
        Me.Lbl_DL_id.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_id.TabIndex = 39
        Me.Lbl_DL_id.Text = "xxx"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(538, 57)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl11.TabIndex = 37
        Me.LabelControl11.Text = "อีเมลล์"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(496, 30)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl10.TabIndex = 36
        Me.LabelControl10.Text = "เบอร์โทร"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(10, 84)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl9.TabIndex = 35
        Me.LabelControl9.Text = "ที่อยู่"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(21, 57)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl8.TabIndex = 34
        Me.LabelControl8.Text = "ชื่อ"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(10, 30)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "เลขที่"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(902, 121)
        Me.XtraTabPage2.Text = "ข้อมูลผู้จำหน่าย"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(124, 33)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(241, 25)
        Me.DateTimePicker1.TabIndex = 31
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(429, 39)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl3.TabIndex = 34
        Me.LabelControl3.Text = "เลขที่ผู้จำหน่าย :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(29, 74)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl2.TabIndex = 33
        Me.LabelControl2.Text = "เลขที่ใบสั่งซื้อ :"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CheckButton5)
        Me.GroupControl2.Controls.Add(Me.txt_Order_ID)
        Me.GroupControl2.Controls.Add(Me.CheckButton1)
        Me.GroupControl2.Controls.Add(Me.txt_DL_Name)
        Me.GroupControl2.Controls.Add(Me.txt_DL_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(857, 121)
        Me.GroupControl2.TabIndex = 38
        '
        'CheckButton5
        '
        Me.CheckButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton5.Appearance.Options.UseFont = True
        Me.CheckButton5.Appearance.Options.UseForeColor = True
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton5.ImageOptions.Image = CType(resources.GetObject("CheckButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton5.Location = New System.Drawing.Point(713, 34)
        Me.CheckButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(70, 27)
        Me.CheckButton5.TabIndex = 57
        Me.CheckButton5.Text = "ค้นหา"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(789, 34)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(62, 27)
        Me.CheckButton1.TabIndex = 32
        Me.CheckButton1.Text = "Ref.."
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(49, 38)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl1.TabIndex = 32
        Me.LabelControl1.Text = "วันที่สั่งซื้อ :"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.LightGray
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(857, 121)
        Me.XtraTabPage1.Text = "ข้อมูลทั่วไป"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 2)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(863, 152)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(902, 121)
        Me.XtraTabPage3.Text = "ข้อมูลหน้าร้าน"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Address2)
        Me.GroupControl3.Controls.Add(Me.Lbl_Shp_TaxID)
        Me.GroupControl3.Controls.Add(Me.LabelControl20)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Email)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Phone)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Address)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Name)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_ID)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(902, 121)
        Me.GroupControl3.TabIndex = 1
        '
        'Lbl_shp_Address2
        '
        Me.Lbl_shp_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Address2.Appearance.Options.UseFont = True
        Me.Lbl_shp_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Address2.Location = New System.Drawing.Point(427, 84)
        Me.Lbl_shp_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Address2.Name = "Lbl_shp_Address2"
        Me.Lbl_shp_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Address2.TabIndex = 52
        Me.Lbl_shp_Address2.Text = "xxx"
        '
        'Lbl_Shp_TaxID
        '
        Me.Lbl_Shp_TaxID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shp_TaxID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Shp_TaxID.Appearance.Options.UseFont = True
        Me.Lbl_Shp_TaxID.Appearance.Options.UseForeColor = True
        Me.Lbl_Shp_TaxID.Location = New System.Drawing.Point(720, 84)
        Me.Lbl_Shp_TaxID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Shp_TaxID.Name = "Lbl_Shp_TaxID"
        Me.Lbl_Shp_TaxID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Shp_TaxID.TabIndex = 51
        Me.Lbl_Shp_TaxID.Text = "xxx"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(664, 84)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl20.TabIndex = 50
        Me.LabelControl20.Text = "TaxID"
        '
        'Lbl_shp_Email
        '
        Me.Lbl_shp_Email.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Email.Appearance.Options.UseFont = True
        Me.Lbl_shp_Email.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Email.Location = New System.Drawing.Point(548, 57)
        Me.Lbl_shp_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Email.Name = "Lbl_shp_Email"
        Me.Lbl_shp_Email.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Email.TabIndex = 49
        Me.Lbl_shp_Email.Text = "xxx"
        '
        'Lbl_shp_Phone
        '
        Me.Lbl_shp_Phone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Phone.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Phone.Appearance.Options.UseFont = True
        Me.Lbl_shp_Phone.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Phone.Location = New System.Drawing.Point(548, 30)
        Me.Lbl_shp_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Phone.Name = "Lbl_shp_Phone"
        Me.Lbl_shp_Phone.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Phone.TabIndex = 48
        Me.Lbl_shp_Phone.Text = "xxx"
        '
        'Lbl_shp_Address
        '
        Me.Lbl_shp_Address.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Address.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Address.Appearance.Options.UseFont = True
        Me.Lbl_shp_Address.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Address.Location = New System.Drawing.Point(108, 84)
        Me.Lbl_shp_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Address.Name = "Lbl_shp_Address"
        Me.Lbl_shp_Address.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Address.TabIndex = 47
        Me.Lbl_shp_Address.Text = "xxx"
        '
        'Lbl_shp_Name
        '
        Me.Lbl_shp_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Name.Appearance.Options.UseFont = True
        Me.Lbl_shp_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Name.Location = New System.Drawing.Point(108, 57)
        Me.Lbl_shp_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Name.Name = "Lbl_shp_Name"
        Me.Lbl_shp_Name.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Name.TabIndex = 46
        Me.Lbl_shp_Name.Text = "xxx"
        '
        'Lbl_shp_ID
        '
        Me.Lbl_shp_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_ID.Appearance.Options.UseFont = True
        Me.Lbl_shp_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_ID.Location = New System.Drawing.Point(108, 30)
        Me.Lbl_shp_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_ID.Name = "Lbl_shp_ID"
        Me.Lbl_shp_ID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_ID.TabIndex = 45
        Me.Lbl_shp_ID.Text = "xxx"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(492, 57)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl14.TabIndex = 43
        Me.LabelControl14.Text = "อีเมลล์"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(449, 30)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl15.TabIndex = 42
        Me.LabelControl15.Text = "เบอร์โทรศัพท์"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(10, 84)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl16.TabIndex = 41
        Me.LabelControl16.Text = "ที่อยู่หน้าร้าน"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(10, 57)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl17.TabIndex = 40
        Me.LabelControl17.Text = "ชื่อร้าน"
        '
        'Comb_grp
        '
        Me.Comb_grp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_grp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_grp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Comb_grp.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_grp.ForeColor = System.Drawing.Color.Black
        Me.Comb_grp.FormattingEnabled = True
        Me.Comb_grp.Location = New System.Drawing.Point(108, 29)
        Me.Comb_grp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Comb_grp.Name = "Comb_grp"
        Me.Comb_grp.Size = New System.Drawing.Size(238, 25)
        Me.Comb_grp.TabIndex = 45
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.Btn_Search)
        Me.GroupControl6.Controls.Add(Me.LabelControl19)
        Me.GroupControl6.Controls.Add(Me.Comb_grp)
        Me.GroupControl6.Controls.Add(Me.LabelControl12)
        Me.GroupControl6.Controls.Add(Me.Chk_Show_Pic)
        Me.GroupControl6.Controls.Add(Me.CheckButton3)
        Me.GroupControl6.Controls.Add(Me.txt_Search)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(477, 107)
        Me.GroupControl6.TabIndex = 31
        Me.GroupControl6.Text = "ค้นหารายการสินค้า"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = CType(resources.GetObject("Btn_Search.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Search.Location = New System.Drawing.Point(350, 63)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(78, 27)
        Me.Btn_Search.TabIndex = 56
        Me.Btn_Search.Text = "ค้นหา"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(52, 69)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl19.TabIndex = 46
        Me.LabelControl19.Text = "ค้นหา :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(23, 34)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl12.TabIndex = 42
        Me.LabelControl12.Text = "กลุ่มสินค้า :"
        '
        'Chk_Show_Pic
        '
        Me.Chk_Show_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Show_Pic.Location = New System.Drawing.Point(15, 68)
        Me.Chk_Show_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Show_Pic.Name = "Chk_Show_Pic"
        Me.Chk_Show_Pic.Properties.Caption = "Pic"
        Me.Chk_Show_Pic.Size = New System.Drawing.Size(43, 20)
        Me.Chk_Show_Pic.TabIndex = 39
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.ImageOptions.Image = CType(resources.GetObject("CheckButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(350, 28)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(79, 30)
        Me.CheckButton3.TabIndex = 38
        Me.CheckButton3.Text = "Refrest"
        '
        'txt_Search
        '
        Me.txt_Search.Location = New System.Drawing.Point(108, 65)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Search.Properties.Appearance.Options.UseBackColor = True
        Me.txt_Search.Properties.Appearance.Options.UseFont = True
        Me.txt_Search.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Search.Size = New System.Drawing.Size(238, 24)
        Me.txt_Search.TabIndex = 30
        Me.txt_Search.ToolTip = "ค้นหา  เพิ่มรายการสินค้า"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl6)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(481, 111)
        Me.PanelControl4.TabIndex = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ขาย/หน่วย"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "ต้นทุน/หน่วย"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "หน่วยนับ"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ชื่อสินค้า"
        Me.ColumnHeader12.Width = 200
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "รหัสสินค้า"
        Me.ColumnHeader11.Width = 105
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "*"
        Me.ColumnHeader10.Width = 30
        '
        'ListView_Prd
        '
        Me.ListView_Prd.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView_Prd.AllowColumnReorder = True
        Me.ListView_Prd.AllowDrop = True
        Me.ListView_Prd.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader9, Me.ColumnHeader16})
        Me.ListView_Prd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView_Prd.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView_Prd.FullRowSelect = True
        Me.ListView_Prd.GridLines = True
        Me.ListView_Prd.HideSelection = False
        Me.ListView_Prd.HoverSelection = True
        Me.ListView_Prd.Location = New System.Drawing.Point(2, 23)
        Me.ListView_Prd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView_Prd.Name = "ListView_Prd"
        Me.ListView_Prd.Size = New System.Drawing.Size(477, 596)
        Me.ListView_Prd.TabIndex = 5
        Me.ListView_Prd.UseCompatibleStateImageBehavior = False
        Me.ListView_Prd.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "คงเหลือ"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "เตือนใกล้หมด"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 100
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(80, 60)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ListView_prd_Pic
        '
        Me.ListView_prd_Pic.AllowDrop = True
        Me.ListView_prd_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView_prd_Pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView_prd_Pic.HideSelection = False
        Me.ListView_prd_Pic.LargeImageList = Me.ImageList1
        Me.ListView_prd_Pic.Location = New System.Drawing.Point(2, 23)
        Me.ListView_prd_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView_prd_Pic.Name = "ListView_prd_Pic"
        Me.ListView_prd_Pic.Size = New System.Drawing.Size(477, 596)
        Me.ListView_prd_Pic.TabIndex = 6
        Me.ListView_prd_Pic.UseCompatibleStateImageBehavior = False
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.ListView_Prd)
        Me.GroupControl5.Controls.Add(Me.ListView_prd_Pic)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(2, 113)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(481, 621)
        Me.GroupControl5.TabIndex = 6
        Me.GroupControl5.Text = "เลือกรายการสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(871, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(485, 736)
        Me.PanelControl1.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(867, 156)
        Me.PanelControl3.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.ListView1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(2, 158)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(867, 478)
        Me.GroupControl4.TabIndex = 31
        Me.GroupControl4.Text = "รายการสินค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.HoverSelection = True
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(863, 453)
        Me.ListView1.TabIndex = 6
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
        Me.ColumnHeader2.Text = "รหัสสินค้า"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ชื่อสินค้า"
        Me.ColumnHeader3.Width = 220
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "หน่วยนับ"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "จำนวน"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ต้นทุน/หน่วย"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ขาย/หน่าย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "รวมราคาต้นทุน"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 134
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.Vat_Type)
        Me.PanelControl5.Controls.Add(Me.txt_Total_Cos)
        Me.PanelControl5.Controls.Add(Me.LabelControl22)
        Me.PanelControl5.Controls.Add(Me.txt_Total_Cos_Vat)
        Me.PanelControl5.Controls.Add(Me.LabelControl23)
        Me.PanelControl5.Controls.Add(Me.Txt_Vat)
        Me.PanelControl5.Controls.Add(Me.LabelControl26)
        Me.PanelControl5.Controls.Add(Me.CheckButton4)
        Me.PanelControl5.Controls.Add(Me.txt_Total_Qty)
        Me.PanelControl5.Controls.Add(Me.LabelControl6)
        Me.PanelControl5.Controls.Add(Me.CheckButton2)
        Me.PanelControl5.Controls.Add(Me.btn_del)
        Me.PanelControl5.Controls.Add(Me.btn_Del_All)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(2, 636)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(867, 98)
        Me.PanelControl5.TabIndex = 1
        '
        'Vat_Type
        '
        Me.Vat_Type.BackColor = System.Drawing.Color.White
        Me.Vat_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Vat_Type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat_Type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vat_Type.FormattingEnabled = True
        Me.Vat_Type.Items.AddRange(New Object() {"No vat", "in vat", "Ex vat"})
        Me.Vat_Type.Location = New System.Drawing.Point(477, 38)
        Me.Vat_Type.Name = "Vat_Type"
        Me.Vat_Type.Size = New System.Drawing.Size(103, 22)
        Me.Vat_Type.TabIndex = 96
        '
        'txt_Total_Cos
        '
        Me.txt_Total_Cos.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Total_Cos.Location = New System.Drawing.Point(721, 3)
        Me.txt_Total_Cos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Cos.Multiline = True
        Me.txt_Total_Cos.Name = "txt_Total_Cos"
        Me.txt_Total_Cos.Size = New System.Drawing.Size(133, 26)
        Me.txt_Total_Cos.TabIndex = 60
        Me.txt_Total_Cos.Text = "0.00"
        Me.txt_Total_Cos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(630, 7)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl22.TabIndex = 59
        Me.LabelControl22.Text = "รวมราคาสินค้า :"
        '
        'txt_Total_Cos_Vat
        '
        Me.txt_Total_Cos_Vat.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Total_Cos_Vat.ForeColor = System.Drawing.Color.Black
        Me.txt_Total_Cos_Vat.Location = New System.Drawing.Point(721, 66)
        Me.txt_Total_Cos_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Cos_Vat.Multiline = True
        Me.txt_Total_Cos_Vat.Name = "txt_Total_Cos_Vat"
        Me.txt_Total_Cos_Vat.Size = New System.Drawing.Size(133, 26)
        Me.txt_Total_Cos_Vat.TabIndex = 64
        Me.txt_Total_Cos_Vat.Text = "0.00"
        Me.txt_Total_Cos_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(604, 40)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl23.TabIndex = 61
        Me.LabelControl23.Text = "ภาษีมูลค่าเพิ่ม 7 % :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Vat.Location = New System.Drawing.Point(721, 35)
        Me.Txt_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Vat.Multiline = True
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(133, 26)
        Me.Txt_Vat.TabIndex = 62
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(585, 69)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl26.TabIndex = 63
        Me.LabelControl26.Text = "ราคารวมภาษีมูลค่าเพิ่ม :"
        '
        'CheckButton4
        '
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton4.ImageOptions.Image = CType(resources.GetObject("CheckButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton4.Location = New System.Drawing.Point(14, 50)
        Me.CheckButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(209, 37)
        Me.CheckButton4.TabIndex = 43
        Me.CheckButton4.Text = "Preview"
        '
        'txt_Total_Qty
        '
        Me.txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Total_Qty.Location = New System.Drawing.Point(481, 3)
        Me.txt_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Qty.Multiline = True
        Me.txt_Total_Qty.Name = "txt_Total_Qty"
        Me.txt_Total_Qty.Size = New System.Drawing.Size(99, 26)
        Me.txt_Total_Qty.TabIndex = 40
        Me.txt_Total_Qty.Text = "0.00"
        Me.txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(420, 7)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl6.TabIndex = 39
        Me.LabelControl6.Text = "รวมจำนวน"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.ImageOptions.Image = CType(resources.GetObject("CheckButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(256, 51)
        Me.CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(187, 37)
        Me.CheckButton2.TabIndex = 38
        Me.CheckButton2.Text = " บันทึกข้อมูล"
        '
        'btn_del
        '
        Me.btn_del.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_del.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_del.Appearance.Options.UseFont = True
        Me.btn_del.Appearance.Options.UseForeColor = True
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.ImageOptions.Image = CType(resources.GetObject("btn_del.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_del.Location = New System.Drawing.Point(140, 7)
        Me.btn_del.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(83, 24)
        Me.btn_del.TabIndex = 1
        Me.btn_del.Text = "Delete"
        '
        'btn_Del_All
        '
        Me.btn_Del_All.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_All.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_All.Appearance.Options.UseFont = True
        Me.btn_Del_All.Appearance.Options.UseForeColor = True
        Me.btn_Del_All.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_All.ImageOptions.Image = CType(resources.GetObject("btn_Del_All.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Del_All.Location = New System.Drawing.Point(14, 7)
        Me.btn_Del_All.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(101, 24)
        Me.btn_Del_All.TabIndex = 0
        Me.btn_Del_All.Text = "Delete ALL"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(871, 736)
        Me.PanelControl2.TabIndex = 3
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'frm_New_order_prd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 736)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_order_prd.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_order_prd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สร้างใบสั่งซื้อสินค้า"
        CType(Me.txt_Order_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.Chk_Show_Pic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Search.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
