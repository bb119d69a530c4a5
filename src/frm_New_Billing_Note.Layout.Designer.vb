Partial Class frm_New_Billing_Note
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Billing_Note))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Confirm = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Total_SaleNex_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_BIL_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.DateTimePicker1_Billing = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Cancle = New System.Windows.Forms.ToolStripMenuItem()
        Me.Txt_cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Cus_Tax_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_shp_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Shop_Taxinvoice = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_SA_Pay = New System.Windows.Forms.DateTimePicker()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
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
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Btn_Return_Bill = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.Combo_Vat_Type = New System.Windows.Forms.ComboBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.txt_BIL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Txt_cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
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
        'CheckButton4
        '
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton4.ImageOptions.Image = CType(resources.GetObject("CheckButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton4.Location = New System.Drawing.Point(250, 50)
        Me.CheckButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(205, 44)
        Me.CheckButton4.TabIndex = 93
        Me.CheckButton4.Text = "Print แสดงตัวอย่าง"
        '
        'Btn_Confirm
        '
        Me.Btn_Confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Confirm.Appearance.Options.UseFont = True
        Me.Btn_Confirm.Appearance.Options.UseForeColor = True
        Me.Btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Confirm.ImageOptions.Image = CType(resources.GetObject("Btn_Confirm.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Confirm.Location = New System.Drawing.Point(496, 49)
        Me.Btn_Confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Confirm.Name = "Btn_Confirm"
        Me.Btn_Confirm.Size = New System.Drawing.Size(206, 46)
        Me.Btn_Confirm.TabIndex = 110
        Me.Btn_Confirm.Text = "ออกใบวางบิล"
        Me.Btn_Confirm.Visible = False
        '
        'txt_Total_SaleNex_Vat
        '
        Me.txt_Total_SaleNex_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_SaleNex_Vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Total_SaleNex_Vat.ForeColor = System.Drawing.Color.Navy
        Me.txt_Total_SaleNex_Vat.Location = New System.Drawing.Point(1119, 68)
        Me.txt_Total_SaleNex_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_SaleNex_Vat.Name = "txt_Total_SaleNex_Vat"
        Me.txt_Total_SaleNex_Vat.Size = New System.Drawing.Size(140, 27)
        Me.txt_Total_SaleNex_Vat.TabIndex = 101
        Me.txt_Total_SaleNex_Vat.Text = "0.00"
        Me.txt_Total_SaleNex_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(970, 74)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(142, 16)
        Me.LabelControl7.TabIndex = 100
        Me.LabelControl7.Text = "เป็นเงินรวมภาษีมูลค่าเพิ่ม :"
        '
        'txt_BIL_ID
        '
        Me.txt_BIL_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_BIL_ID.Location = New System.Drawing.Point(155, 74)
        Me.txt_BIL_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_BIL_ID.Name = "txt_BIL_ID"
        Me.txt_BIL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_BIL_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_BIL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_BIL_ID.Size = New System.Drawing.Size(220, 24)
        Me.txt_BIL_ID.TabIndex = 97
        Me.txt_BIL_ID.ToolTip = "สร้างหมายเลขใบวางบิล"
        '
        'DateTimePicker1_Billing
        '
        Me.DateTimePicker1_Billing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1_Billing.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Billing.Location = New System.Drawing.Point(155, 39)
        Me.DateTimePicker1_Billing.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1_Billing.Name = "DateTimePicker1_Billing"
        Me.DateTimePicker1_Billing.Size = New System.Drawing.Size(221, 25)
        Me.DateTimePicker1_Billing.TabIndex = 94
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(63, 79)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl2.TabIndex = 96
        Me.LabelControl2.Text = "เลขที่ใบวางบิล :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(91, 46)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl1.TabIndex = 95
        Me.LabelControl1.Text = "วันที่สร้าง :"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.ListView1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 417)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1271, 187)
        Me.GroupControl2.TabIndex = 92
        Me.GroupControl2.Text = "2. รายการเอกสาร ใบบิลขายหรือใบส่งของ ที่ถูกเลือกไปออกใบวางบิล"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader22, Me.ColumnHeader26})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 24)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1267, 161)
        Me.ListView1.TabIndex = 8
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
        Me.ColumnHeader2.Text = "เลขที่ใบสั่งซื้อ P/ONumber"
        Me.ColumnHeader2.Width = 180
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "วันที่ใบสั่งซื้อP/ONumberDate"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 180
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "รายละเอียด"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 250
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "จำนวนเงินตามใบกำกับภาษี"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "จำนวนเงินตามวางบิล"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 150
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "หมายเลขบิลขาย"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 160
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "รวมราคาขาย"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 160
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Cancle})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(170, 26)
        '
        'ToolStrip_Cancle
        '
        Me.ToolStrip_Cancle.ForeColor = System.Drawing.Color.Red
        Me.ToolStrip_Cancle.Image = CType(resources.GetObject("ToolStrip_Cancle.Image"), System.Drawing.Image)
        Me.ToolStrip_Cancle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Cancle.Name = "ToolStrip_Cancle"
        Me.ToolStrip_Cancle.Size = New System.Drawing.Size(169, 22)
        Me.ToolStrip_Cancle.Text = "ยกเลิกรายการทั้งหมด"
        '
        'Txt_cus_ID
        '
        Me.Txt_cus_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_cus_ID.Location = New System.Drawing.Point(155, 109)
        Me.Txt_cus_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_cus_ID.Name = "Txt_cus_ID"
        Me.Txt_cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_cus_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_cus_ID.Size = New System.Drawing.Size(220, 24)
        Me.Txt_cus_ID.TabIndex = 112
        Me.Txt_cus_ID.ToolTip = "คลฺ้กเลือกข้อมูลลูกค้า"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(60, 114)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl23.TabIndex = 111
        Me.LabelControl23.Text = "หมายเลขลูกค้า :"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(880, 204)
        Me.GroupControl3.TabIndex = 93
        Me.GroupControl3.Text = "ข้อมูลทั่วไป"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 23)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(876, 179)
        Me.XtraTabControl1.TabIndex = 35
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(870, 148)
        Me.XtraTabPage1.Text = "  ข้อมูลลูกค้า  "
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_Tax_ID)
        Me.GroupControl6.Controls.Add(Me.LabelControl20)
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_Address2)
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_Email)
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_Phone)
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_Address)
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_Name)
        Me.GroupControl6.Controls.Add(Me.Lbl_Cus_id)
        Me.GroupControl6.Controls.Add(Me.LabelControl11)
        Me.GroupControl6.Controls.Add(Me.LabelControl10)
        Me.GroupControl6.Controls.Add(Me.LabelControl9)
        Me.GroupControl6.Controls.Add(Me.LabelControl8)
        Me.GroupControl6.Controls.Add(Me.LabelControl5)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(870, 148)
        Me.GroupControl6.TabIndex = 89
        Me.GroupControl6.Text = "ข้อมูลลูกค้า"
        '
        'Lbl_Cus_Tax_ID
        '
        Me.Lbl_Cus_Tax_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Tax_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Tax_ID.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Tax_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Tax_ID.Location = New System.Drawing.Point(125, 111)
        Me.Lbl_Cus_Tax_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_Tax_ID.Name = "Lbl_Cus_Tax_ID"
        Me.Lbl_Cus_Tax_ID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_Tax_ID.TabIndex = 65
        Me.Lbl_Cus_Tax_ID.Text = "xxx"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(12, 111)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl20.TabIndex = 64
        Me.LabelControl20.Text = "เลขที่ผู้เสียภาษี"
        '
        'Lbl_Cus_Address2
        '
        Me.Lbl_Cus_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Address2.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Address2.Location = New System.Drawing.Point(463, 84)
        Me.Lbl_Cus_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_Address2.Name = "Lbl_Cus_Address2"
        Me.Lbl_Cus_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_Address2.TabIndex = 55
        Me.Lbl_Cus_Address2.Text = "xxx"
        '
        'Lbl_Cus_Email
        '
        Me.Lbl_Cus_Email.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Email.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Email.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Email.Location = New System.Drawing.Point(525, 57)
        Me.Lbl_Cus_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_Email.Name = "Lbl_Cus_Email"
        Me.Lbl_Cus_Email.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_Email.TabIndex = 54
        Me.Lbl_Cus_Email.Text = "xxx"
        '
        'Lbl_Cus_Phone
        '
        Me.Lbl_Cus_Phone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Phone.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Phone.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Phone.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Phone.Location = New System.Drawing.Point(525, 30)
        Me.Lbl_Cus_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_Phone.Name = "Lbl_Cus_Phone"
        Me.Lbl_Cus_Phone.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_Phone.TabIndex = 53
        Me.Lbl_Cus_Phone.Text = "xxx"
        '
        'Lbl_Cus_Address
        '
        Me.Lbl_Cus_Address.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Address.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Address.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Address.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Address.Location = New System.Drawing.Point(120, 84)
        Me.Lbl_Cus_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_Address.Name = "Lbl_Cus_Address"
        Me.Lbl_Cus_Address.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_Address.TabIndex = 52
        Me.Lbl_Cus_Address.Text = "xxx"
        '
        'Lbl_Cus_Name
        '
        Me.Lbl_Cus_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Name.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Name.Location = New System.Drawing.Point(120, 57)
        Me.Lbl_Cus_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_Name.Name = "Lbl_Cus_Name"
        Me.Lbl_Cus_Name.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_Name.TabIndex = 51
        Me.Lbl_Cus_Name.Text = "xxx"
        '
        'Lbl_Cus_id
        '
        Me.Lbl_Cus_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_id.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_id.Appearance.Options.UseFont = True
        Me.Lbl_Cus_id.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_id.Location = New System.Drawing.Point(120, 30)
        Me.Lbl_Cus_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_id.Name = "Lbl_Cus_id"
        Me.Lbl_Cus_id.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Cus_id.TabIndex = 50
        Me.Lbl_Cus_id.Text = "xxx"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(476, 57)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl11.TabIndex = 49
        Me.LabelControl11.Text = "อีเมลล์"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(463, 30)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl10.TabIndex = 48
        Me.LabelControl10.Text = "เบอร์โทร"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(76, 84)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl9.TabIndex = 47
        Me.LabelControl9.Text = "ที่อยู่"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(51, 57)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl8.TabIndex = 46
        Me.LabelControl8.Text = "ชื่อลูกค้า"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(21, 30)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl5.TabIndex = 45
        Me.LabelControl5.Text = "หมายเลขลูกค้า"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(869, 141)
        Me.XtraTabPage2.Text = " ข้อมูลหน้าร้าน "
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_Address2)
        Me.GroupControl1.Controls.Add(Me.Lbl_Shop_Taxinvoice)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_Email)
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_Phone)
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_Address)
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_Name)
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(869, 141)
        Me.GroupControl1.TabIndex = 90
        Me.GroupControl1.Text = "ข้อมูลหน้าร้าน"
        '
        'Lbl_shp_Address2
        '
        Me.Lbl_shp_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Address2.Appearance.Options.UseFont = True
        Me.Lbl_shp_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Address2.Location = New System.Drawing.Point(439, 84)
        Me.Lbl_shp_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Address2.Name = "Lbl_shp_Address2"
        Me.Lbl_shp_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Address2.TabIndex = 64
        Me.Lbl_shp_Address2.Text = "xxx"
        '
        'Lbl_Shop_Taxinvoice
        '
        Me.Lbl_Shop_Taxinvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_Taxinvoice.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Shop_Taxinvoice.Appearance.Options.UseFont = True
        Me.Lbl_Shop_Taxinvoice.Appearance.Options.UseForeColor = True
        Me.Lbl_Shop_Taxinvoice.Location = New System.Drawing.Point(122, 114)
        Me.Lbl_Shop_Taxinvoice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Shop_Taxinvoice.Name = "Lbl_Shop_Taxinvoice"
        Me.Lbl_Shop_Taxinvoice.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Shop_Taxinvoice.TabIndex = 63
        Me.Lbl_Shop_Taxinvoice.Text = "xxx"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(12, 114)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl13.TabIndex = 62
        Me.LabelControl13.Text = "เลขที่ผู้เสียภาษี"
        '
        'Lbl_shp_Email
        '
        Me.Lbl_shp_Email.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Email.Appearance.Options.UseFont = True
        Me.Lbl_shp_Email.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Email.Location = New System.Drawing.Point(441, 114)
        Me.Lbl_shp_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Email.Name = "Lbl_shp_Email"
        Me.Lbl_shp_Email.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Email.TabIndex = 60
        Me.Lbl_shp_Email.Text = "xxx"
        '
        'Lbl_shp_Phone
        '
        Me.Lbl_shp_Phone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Phone.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Phone.Appearance.Options.UseFont = True
        Me.Lbl_shp_Phone.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Phone.Location = New System.Drawing.Point(439, 30)
        Me.Lbl_shp_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Phone.Name = "Lbl_shp_Phone"
        Me.Lbl_shp_Phone.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Phone.TabIndex = 59
        Me.Lbl_shp_Phone.Text = "xxx"
        '
        'Lbl_shp_Address
        '
        Me.Lbl_shp_Address.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Address.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Address.Appearance.Options.UseFont = True
        Me.Lbl_shp_Address.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Address.Location = New System.Drawing.Point(120, 84)
        Me.Lbl_shp_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Address.Name = "Lbl_shp_Address"
        Me.Lbl_shp_Address.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Address.TabIndex = 58
        Me.Lbl_shp_Address.Text = "xxx"
        '
        'Lbl_shp_Name
        '
        Me.Lbl_shp_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Name.Appearance.Options.UseFont = True
        Me.Lbl_shp_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Name.Location = New System.Drawing.Point(120, 57)
        Me.Lbl_shp_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Name.Name = "Lbl_shp_Name"
        Me.Lbl_shp_Name.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Name.TabIndex = 57
        Me.Lbl_shp_Name.Text = "xxx"
        '
        'Lbl_shp_ID
        '
        Me.Lbl_shp_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_ID.Appearance.Options.UseFont = True
        Me.Lbl_shp_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_ID.Location = New System.Drawing.Point(120, 30)
        Me.Lbl_shp_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_ID.Name = "Lbl_shp_ID"
        Me.Lbl_shp_ID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_ID.TabIndex = 56
        Me.Lbl_shp_ID.Text = "xxx"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(390, 114)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl14.TabIndex = 55
        Me.LabelControl14.Text = "อีเมลล์"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(346, 30)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl15.TabIndex = 54
        Me.LabelControl15.Text = "เบอร์โทรศัพท์"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(27, 84)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl16.TabIndex = 53
        Me.LabelControl16.Text = "ที่อยู่หน้าร้าน"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(63, 57)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl17.TabIndex = 52
        Me.LabelControl17.Text = "ชื่อร้าน"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(22, 30)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl18.TabIndex = 51
        Me.LabelControl18.Text = "เลขที่หน้าร้าน"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.DateTimePicker2_SA_Pay)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.Txt_cus_ID)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.LabelControl23)
        Me.GroupControl4.Controls.Add(Me.DateTimePicker1_Billing)
        Me.GroupControl4.Controls.Add(Me.txt_BIL_ID)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(882, 2)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(387, 204)
        Me.GroupControl4.TabIndex = 93
        Me.GroupControl4.Text = "เลขที่เอกสาร"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(31, 150)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl4.TabIndex = 114
        Me.LabelControl4.Text = "วันที่ครบกำหนดชำระ :"
        '
        'DateTimePicker2_SA_Pay
        '
        Me.DateTimePicker2_SA_Pay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2_SA_Pay.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_SA_Pay.Location = New System.Drawing.Point(155, 143)
        Me.DateTimePicker2_SA_Pay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2_SA_Pay.Name = "DateTimePicker2_SA_Pay"
        Me.DateTimePicker2_SA_Pay.Size = New System.Drawing.Size(221, 25)
        Me.DateTimePicker2_SA_Pay.TabIndex = 113
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1271, 208)
        Me.PanelControl1.TabIndex = 111
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.ListView2)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 208)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1271, 204)
        Me.GroupControl5.TabIndex = 112
        Me.GroupControl5.Text = "1. รายการเอกสาร ใบบิลขายหรือใบส่งของ ** ดับเบิลคลิกเพื่อเลือก**"
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 24)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1267, 178)
        Me.ListView2.TabIndex = 1
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "*"
        Me.ColumnHeader7.Width = 30
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "วันที่สร้างเอกสาร"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 122
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "เลขที่บิลขาย"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 150
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "หมายเลขลูกค้า"
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ชื่อลูกค้า"
        Me.ColumnHeader11.Width = 300
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "จำนวนสินค้าย่อย"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 115
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รวมราคาขาย"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "ส่วนลด/บาท"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "รวมราคาหลังหักส่วนลด"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 140
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "ภาษีมูลค่าเพิ่ม 7 %"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 120
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader17.Width = 139
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "สถานะบิล"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 180
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "วันที่ออกใบส่งสินค้าชั่วคราว"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 150
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "วันที่ออกใบกำกับภาษี"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader20.Width = 150
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "วันที่ออกใบเสร็จรับเงิน"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 130
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "อ้างอิง P/O Number"
        Me.ColumnHeader23.Width = 150
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "วันที่ในใบสั่งชื้อP/O Date"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 150
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "วันส่งมอบใบสั่งชื้อ P/O"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 150
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(10, 14)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl6.TabIndex = 115
        Me.LabelControl6.Text = "หมายเตุ"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.BackColor = System.Drawing.Color.White
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(63, 7)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(485, 23)
        Me.Txt_Remark.TabIndex = 114
        Me.Txt_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Return_Bill
        '
        Me.Btn_Return_Bill.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Return_Bill.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Return_Bill.Appearance.Options.UseFont = True
        Me.Btn_Return_Bill.Appearance.Options.UseForeColor = True
        Me.Btn_Return_Bill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Return_Bill.ImageOptions.Image = CType(resources.GetObject("Btn_Return_Bill.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Return_Bill.Location = New System.Drawing.Point(496, 49)
        Me.Btn_Return_Bill.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Return_Bill.Name = "Btn_Return_Bill"
        Me.Btn_Return_Bill.Size = New System.Drawing.Size(206, 46)
        Me.Btn_Return_Bill.TabIndex = 116
        Me.Btn_Return_Bill.Text = "Return Bill"
        Me.Btn_Return_Bill.Visible = False
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Total_Price.Location = New System.Drawing.Point(1118, 7)
        Me.Txt_Total_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(140, 27)
        Me.Txt_Total_Price.TabIndex = 119
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(1027, 12)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl22.TabIndex = 118
        Me.LabelControl22.Text = "รวมราคาสินค้า :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(1002, 44)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl3.TabIndex = 120
        Me.LabelControl3.Text = "ภาษีมูลค่าเพิ่ม 7 % :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Vat.Location = New System.Drawing.Point(1119, 38)
        Me.Txt_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(140, 27)
        Me.Txt_Vat.TabIndex = 121
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Combo_Vat_Type
        '
        Me.Combo_Vat_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Vat_Type.BackColor = System.Drawing.Color.White
        Me.Combo_Vat_Type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Vat_Type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combo_Vat_Type.FormattingEnabled = True
        Me.Combo_Vat_Type.Items.AddRange(New Object() {"in vat ภาษีในตัว", "Ex vat ภาษีแยก"})
        Me.Combo_Vat_Type.Location = New System.Drawing.Point(796, 48)
        Me.Combo_Vat_Type.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Combo_Vat_Type.Name = "Combo_Vat_Type"
        Me.Combo_Vat_Type.Size = New System.Drawing.Size(149, 22)
        Me.Combo_Vat_Type.TabIndex = 122
        Me.Combo_Vat_Type.Text = "in vat ภาษีในตัว"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Btn_Confirm)
        Me.PanelControl2.Controls.Add(Me.Btn_Return_Bill)
        Me.PanelControl2.Controls.Add(Me.Combo_Vat_Type)
        Me.PanelControl2.Controls.Add(Me.txt_Total_SaleNex_Vat)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl22)
        Me.PanelControl2.Controls.Add(Me.CheckButton4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.Txt_Remark)
        Me.PanelControl2.Controls.Add(Me.Txt_Vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 604)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1271, 108)
        Me.PanelControl2.TabIndex = 123
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 412)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1271, 5)
        Me.SplitterControl1.TabIndex = 124
        Me.SplitterControl1.TabStop = False
        '
        'frm_New_Billing_Note
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1271, 712)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Billing_Note.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Billing_Note"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สร้างใบวางบิล"
        CType(Me.txt_BIL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Txt_cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
