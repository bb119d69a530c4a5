Partial Class frmPipeQuotation
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPipeQuotation))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txt_quotation_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_order_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_quotation_status = New System.Windows.Forms.ComboBox()
        Me.DateTime_quotation_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_name = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_customer_reference_no = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_quotation_contact = New System.Windows.Forms.TextBox()
        Me.DateTime_delivery_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_quotation_phone = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_delivery_address = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Combo_payment_status = New System.Windows.Forms.ComboBox()
        Me.Combo_payment_type = New System.Windows.Forms.ComboBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_credit_days = New System.Windows.Forms.TextBox()
        Me.DateTime_due_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox_ContextMessage = New System.Windows.Forms.GroupBox()
        Me.txt_ContextMessage = New System.Windows.Forms.TextBox()
        Me.chk_vatType_include = New DevExpress.XtraEditors.CheckEdit()
        Me.txt_total_price = New System.Windows.Forms.TextBox()
        Me.txt_vat_percent = New System.Windows.Forms.TextBox()
        Me.txt_discountAmount = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_total_priceNext = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_total_price_Grand = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_vatAmount = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_quotation_remark = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item = New System.Windows.Forms.ToolStripMenuItem()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLocation = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txt_quotation_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_customer_order_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_customer_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.GroupBox_ContextMessage.SuspendLayout()
        CType(Me.chk_vatType_include.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(1248, 20)
        Me.Lbl_Title.TabIndex = 133
        Me.Lbl_Title.Text = "ใบเสนอราคา"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txt_quotation_number)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.txt_customer_order_number)
        Me.GroupBox3.Controls.Add(Me.LabelControl5)
        Me.GroupBox3.Controls.Add(Me.Combo_quotation_status)
        Me.GroupBox3.Controls.Add(Me.DateTime_quotation_date)
        Me.GroupBox3.Controls.Add(Me.LabelControl2)
        Me.GroupBox3.Controls.Add(Me.LabelControl12)
        Me.GroupBox3.Controls.Add(Me.txt_customer_name)
        Me.GroupBox3.Controls.Add(Me.LabelControl1)
        Me.GroupBox3.Controls.Add(Me.LabelControl17)
        Me.GroupBox3.Controls.Add(Me.txt_customer_code)
        Me.GroupBox3.Controls.Add(Me.txt_customer_reference_no)
        Me.GroupBox3.Controls.Add(Me.LabelControl3)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1248, 115)
        Me.GroupBox3.TabIndex = 292
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "หัวบิลเอกสาร"
        '
        'txt_quotation_number
        '
        Me.txt_quotation_number.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txt_quotation_number.EditValue = ""
        Me.txt_quotation_number.Location = New System.Drawing.Point(117, 19)
        Me.txt_quotation_number.Name = "txt_quotation_number"
        Me.txt_quotation_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_quotation_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_quotation_number.Properties.Appearance.Options.UseFont = True
        Me.txt_quotation_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_quotation_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_quotation_number.Size = New System.Drawing.Size(200, 24)
        Me.txt_quotation_number.TabIndex = 305
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(24, 24)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl4.TabIndex = 306
        Me.LabelControl4.Text = "เลขที่ขาย/เบิก :"
        '
        'txt_customer_order_number
        '
        Me.txt_customer_order_number.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txt_customer_order_number.EditValue = ""
        Me.txt_customer_order_number.Location = New System.Drawing.Point(117, 49)
        Me.txt_customer_order_number.Name = "txt_customer_order_number"
        Me.txt_customer_order_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_order_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_customer_order_number.Properties.Appearance.Options.UseFont = True
        Me.txt_customer_order_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_customer_order_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_customer_order_number.Size = New System.Drawing.Size(200, 24)
        Me.txt_customer_order_number.TabIndex = 278
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(15, 54)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl5.TabIndex = 279
        Me.LabelControl5.Text = "เลขที่ใบออเดอร์ :"
        '
        'Combo_quotation_status
        '
        Me.Combo_quotation_status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_quotation_status.FormattingEnabled = True
        Me.Combo_quotation_status.Location = New System.Drawing.Point(790, 19)
        Me.Combo_quotation_status.Name = "Combo_quotation_status"
        Me.Combo_quotation_status.Size = New System.Drawing.Size(200, 26)
        Me.Combo_quotation_status.TabIndex = 302
        '
        'DateTime_quotation_date
        '
        Me.DateTime_quotation_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_quotation_date.Location = New System.Drawing.Point(455, 19)
        Me.DateTime_quotation_date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_quotation_date.Name = "DateTime_quotation_date"
        Me.DateTime_quotation_date.Size = New System.Drawing.Size(200, 25)
        Me.DateTime_quotation_date.TabIndex = 280
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(370, 24)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl2.TabIndex = 281
        Me.LabelControl2.Text = "วันที่ขาย/เบิก :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(692, 24)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl12.TabIndex = 299
        Me.LabelControl12.Text = "สถานะใบเสนอ :"
        '
        'txt_customer_name
        '
        Me.txt_customer_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_customer_name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_customer_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_name.Location = New System.Drawing.Point(455, 78)
        Me.txt_customer_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_customer_name.Name = "txt_customer_name"
        Me.txt_customer_name.ReadOnly = True
        Me.txt_customer_name.Size = New System.Drawing.Size(781, 26)
        Me.txt_customer_name.TabIndex = 284
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(48, 84)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl1.TabIndex = 283
        Me.LabelControl1.Text = "รหัสลูกค้า :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(334, 54)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl17.TabIndex = 289
        Me.LabelControl17.Text = "อ้างอิงเลข po ลูกค้า :"
        '
        'txt_customer_code
        '
        Me.txt_customer_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txt_customer_code.EditValue = ""
        Me.txt_customer_code.Location = New System.Drawing.Point(117, 79)
        Me.txt_customer_code.Name = "txt_customer_code"
        Me.txt_customer_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_customer_code.Properties.Appearance.Options.UseFont = True
        Me.txt_customer_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_customer_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_customer_code.Size = New System.Drawing.Size(200, 24)
        Me.txt_customer_code.TabIndex = 282
        '
        'txt_customer_reference_no
        '
        Me.txt_customer_reference_no.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_reference_no.Location = New System.Drawing.Point(455, 49)
        Me.txt_customer_reference_no.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_customer_reference_no.Name = "txt_customer_reference_no"
        Me.txt_customer_reference_no.Size = New System.Drawing.Size(200, 26)
        Me.txt_customer_reference_no.TabIndex = 288
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(393, 83)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl3.TabIndex = 285
        Me.LabelControl3.Text = "ชื่อลูกค้า :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 135)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1248, 111)
        Me.XtraTabControl1.TabIndex = 293
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.send_16x16
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1240, 78)
        Me.XtraTabPage1.Text = "1.ข้อมูลจัดส่งสินค้า"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.txt_customer_quotation_contact)
        Me.GroupBox1.Controls.Add(Me.DateTime_delivery_date)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.txt_customer_quotation_phone)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.txt_delivery_address)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1240, 78)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลการจัดส่ง"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(73, 55)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl10.TabIndex = 315
        Me.LabelControl10.Text = "ที่อยู่ :"
        '
        'txt_customer_quotation_contact
        '
        Me.txt_customer_quotation_contact.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_customer_quotation_contact.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_quotation_contact.Location = New System.Drawing.Point(113, 19)
        Me.txt_customer_quotation_contact.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_customer_quotation_contact.Name = "txt_customer_quotation_contact"
        Me.txt_customer_quotation_contact.Size = New System.Drawing.Size(200, 26)
        Me.txt_customer_quotation_contact.TabIndex = 303
        '
        'DateTime_delivery_date
        '
        Me.DateTime_delivery_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_delivery_date.Location = New System.Drawing.Point(786, 17)
        Me.DateTime_delivery_date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_delivery_date.Name = "DateTime_delivery_date"
        Me.DateTime_delivery_date.Size = New System.Drawing.Size(200, 25)
        Me.DateTime_delivery_date.TabIndex = 303
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(719, 21)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl7.TabIndex = 304
        Me.LabelControl7.Text = "วันที่จัดส่ง :"
        '
        'txt_customer_quotation_phone
        '
        Me.txt_customer_quotation_phone.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_customer_quotation_phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_quotation_phone.Location = New System.Drawing.Point(451, 19)
        Me.txt_customer_quotation_phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_customer_quotation_phone.Name = "txt_customer_quotation_phone"
        Me.txt_customer_quotation_phone.Size = New System.Drawing.Size(213, 26)
        Me.txt_customer_quotation_phone.TabIndex = 305
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(389, 24)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl8.TabIndex = 313
        Me.LabelControl8.Text = "เบอร์โทร :"
        '
        'txt_delivery_address
        '
        Me.txt_delivery_address.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_delivery_address.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_delivery_address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_delivery_address.Location = New System.Drawing.Point(113, 50)
        Me.txt_delivery_address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_delivery_address.Name = "txt_delivery_address"
        Me.txt_delivery_address.Size = New System.Drawing.Size(1119, 26)
        Me.txt_delivery_address.TabIndex = 304
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(50, 24)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl6.TabIndex = 312
        Me.LabelControl6.Text = "ชื่อติดต่อ :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.currency_16x16
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1240, 78)
        Me.XtraTabPage2.Text = "2.การชำระเงิน"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Combo_payment_status)
        Me.GroupBox4.Controls.Add(Me.Combo_payment_type)
        Me.GroupBox4.Controls.Add(Me.LabelControl23)
        Me.GroupBox4.Controls.Add(Me.LabelControl22)
        Me.GroupBox4.Controls.Add(Me.txt_credit_days)
        Me.GroupBox4.Controls.Add(Me.DateTime_due_date)
        Me.GroupBox4.Controls.Add(Me.LabelControl13)
        Me.GroupBox4.Controls.Add(Me.LabelControl19)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1240, 78)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "การชำระเงิน"
        '
        'Combo_payment_status
        '
        Me.Combo_payment_status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_payment_status.FormattingEnabled = True
        Me.Combo_payment_status.Location = New System.Drawing.Point(451, 17)
        Me.Combo_payment_status.Name = "Combo_payment_status"
        Me.Combo_payment_status.Size = New System.Drawing.Size(203, 26)
        Me.Combo_payment_status.TabIndex = 322
        '
        'Combo_payment_type
        '
        Me.Combo_payment_type.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_payment_type.FormattingEnabled = True
        Me.Combo_payment_type.Location = New System.Drawing.Point(113, 18)
        Me.Combo_payment_type.Name = "Combo_payment_type"
        Me.Combo_payment_type.Size = New System.Drawing.Size(200, 26)
        Me.Combo_payment_type.TabIndex = 321
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(354, 22)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl23.TabIndex = 299
        Me.LabelControl23.Text = "สถานะการชำระ :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(32, 23)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl22.TabIndex = 297
        Me.LabelControl22.Text = "รูปแบบชำระ :"
        '
        'txt_credit_days
        '
        Me.txt_credit_days.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_credit_days.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_credit_days.Location = New System.Drawing.Point(113, 49)
        Me.txt_credit_days.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_credit_days.Name = "txt_credit_days"
        Me.txt_credit_days.Size = New System.Drawing.Size(200, 26)
        Me.txt_credit_days.TabIndex = 318
        Me.txt_credit_days.Text = "0"
        Me.txt_credit_days.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTime_due_date
        '
        Me.DateTime_due_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_due_date.Location = New System.Drawing.Point(451, 47)
        Me.DateTime_due_date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_due_date.Name = "DateTime_due_date"
        Me.DateTime_due_date.Size = New System.Drawing.Size(203, 25)
        Me.DateTime_due_date.TabIndex = 292
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(13, 52)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl13.TabIndex = 320
        Me.LabelControl13.Text = "จำนวนวันเครดิต :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(362, 52)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl19.TabIndex = 293
        Me.LabelControl19.Text = "วันครบกำหนด :"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 464)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBox_ContextMessage)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.chk_vatType_include)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txt_total_price)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txt_vat_percent)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txt_discountAmount)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txt_total_priceNext)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl14)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txt_total_price_Grand)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl15)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txt_vatAmount)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl16)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1248, 151)
        Me.SplitContainerControl1.SplitterPosition = 657
        Me.SplitContainerControl1.TabIndex = 310
        '
        'GroupBox_ContextMessage
        '
        Me.GroupBox_ContextMessage.Controls.Add(Me.txt_ContextMessage)
        Me.GroupBox_ContextMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_ContextMessage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ContextMessage.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_ContextMessage.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_ContextMessage.Name = "GroupBox_ContextMessage"
        Me.GroupBox_ContextMessage.Size = New System.Drawing.Size(657, 151)
        Me.GroupBox_ContextMessage.TabIndex = 306
        Me.GroupBox_ContextMessage.TabStop = False
        Me.GroupBox_ContextMessage.Text = "คำแนะนำ"
        '
        'txt_ContextMessage
        '
        Me.txt_ContextMessage.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_ContextMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_ContextMessage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ContextMessage.Location = New System.Drawing.Point(3, 19)
        Me.txt_ContextMessage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_ContextMessage.Multiline = True
        Me.txt_ContextMessage.Name = "txt_ContextMessage"
        Me.txt_ContextMessage.ReadOnly = True
        Me.txt_ContextMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_ContextMessage.Size = New System.Drawing.Size(651, 129)
        Me.txt_ContextMessage.TabIndex = 285
        '
        'chk_vatType_include
        '
        Me.chk_vatType_include.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_vatType_include.Location = New System.Drawing.Point(177, 93)
        Me.chk_vatType_include.Name = "chk_vatType_include"
        Me.chk_vatType_include.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_vatType_include.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chk_vatType_include.Properties.Appearance.Options.UseFont = True
        Me.chk_vatType_include.Properties.Appearance.Options.UseForeColor = True
        Me.chk_vatType_include.Properties.Caption = "ราคาสินค้ารวมภาษีแล้ว"
        Me.chk_vatType_include.Size = New System.Drawing.Size(143, 20)
        Me.chk_vatType_include.TabIndex = 284
        '
        'txt_total_price
        '
        Me.txt_total_price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_price.BackColor = System.Drawing.Color.White
        Me.txt_total_price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_price.Location = New System.Drawing.Point(421, 4)
        Me.txt_total_price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_total_price.Name = "txt_total_price"
        Me.txt_total_price.ReadOnly = True
        Me.txt_total_price.Size = New System.Drawing.Size(158, 26)
        Me.txt_total_price.TabIndex = 273
        Me.txt_total_price.Text = "0.00"
        Me.txt_total_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_vat_percent
        '
        Me.txt_vat_percent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_vat_percent.BackColor = System.Drawing.Color.White
        Me.txt_vat_percent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vat_percent.Location = New System.Drawing.Point(421, 91)
        Me.txt_vat_percent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_vat_percent.Name = "txt_vat_percent"
        Me.txt_vat_percent.Size = New System.Drawing.Size(51, 23)
        Me.txt_vat_percent.TabIndex = 283
        Me.txt_vat_percent.Text = "7 %"
        Me.txt_vat_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_discountAmount
        '
        Me.txt_discountAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_discountAmount.BackColor = System.Drawing.Color.White
        Me.txt_discountAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_discountAmount.ForeColor = System.Drawing.Color.Red
        Me.txt_discountAmount.Location = New System.Drawing.Point(421, 32)
        Me.txt_discountAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_discountAmount.Name = "txt_discountAmount"
        Me.txt_discountAmount.Size = New System.Drawing.Size(158, 26)
        Me.txt_discountAmount.TabIndex = 274
        Me.txt_discountAmount.Text = "0.00"
        Me.txt_discountAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(285, 123)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl9.TabIndex = 282
        Me.LabelControl9.Text = "ราคารวมภาษีมูลค่าเพิ่ม :"
        '
        'txt_total_priceNext
        '
        Me.txt_total_priceNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_priceNext.BackColor = System.Drawing.Color.White
        Me.txt_total_priceNext.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_priceNext.Location = New System.Drawing.Point(421, 61)
        Me.txt_total_priceNext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_total_priceNext.Name = "txt_total_priceNext"
        Me.txt_total_priceNext.ReadOnly = True
        Me.txt_total_priceNext.Size = New System.Drawing.Size(158, 26)
        Me.txt_total_priceNext.TabIndex = 275
        Me.txt_total_priceNext.Text = "0.00"
        Me.txt_total_priceNext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(331, 95)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl11.TabIndex = 281
        Me.LabelControl11.Text = "ภาษีมูลค่าเพิ่ม :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(291, 9)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl14.TabIndex = 276
        Me.LabelControl14.Text = "ราคารวมสินค้าทั้งหมด :"
        '
        'txt_total_price_Grand
        '
        Me.txt_total_price_Grand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_price_Grand.BackColor = System.Drawing.Color.White
        Me.txt_total_price_Grand.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_price_Grand.Location = New System.Drawing.Point(421, 118)
        Me.txt_total_price_Grand.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_total_price_Grand.Name = "txt_total_price_Grand"
        Me.txt_total_price_Grand.ReadOnly = True
        Me.txt_total_price_Grand.Size = New System.Drawing.Size(158, 26)
        Me.txt_total_price_Grand.TabIndex = 280
        Me.txt_total_price_Grand.Text = "0.00"
        Me.txt_total_price_Grand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(329, 37)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl15.TabIndex = 277
        Me.LabelControl15.Text = "ส่วนลดท้ายบิล :"
        '
        'txt_vatAmount
        '
        Me.txt_vatAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_vatAmount.BackColor = System.Drawing.Color.White
        Me.txt_vatAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vatAmount.Location = New System.Drawing.Point(478, 89)
        Me.txt_vatAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_vatAmount.Name = "txt_vatAmount"
        Me.txt_vatAmount.ReadOnly = True
        Me.txt_vatAmount.Size = New System.Drawing.Size(101, 26)
        Me.txt_vatAmount.TabIndex = 279
        Me.txt_vatAmount.Text = "0.00"
        Me.txt_vatAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(300, 66)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl16.TabIndex = 278
        Me.LabelControl16.Text = "รวมราคาหลังส่วนลด :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_confirm)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.txt_quotation_remark)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 615)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1248, 58)
        Me.PanelControl1.TabIndex = 311
        '
        'btn_confirm
        '
        Me.btn_confirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confirm.Appearance.Options.UseFont = True
        Me.btn_confirm.Appearance.Options.UseForeColor = True
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.ImageOptions.Image = My.Resources.Resources.apply_32x32
        Me.btn_confirm.Location = New System.Drawing.Point(1079, 9)
        Me.btn_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(157, 36)
        Me.btn_confirm.TabIndex = 10
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(14, 14)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl24.TabIndex = 301
        Me.LabelControl24.Text = "หมายเหตุ :"
        '
        'txt_quotation_remark
        '
        Me.txt_quotation_remark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_quotation_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_quotation_remark.Location = New System.Drawing.Point(79, 9)
        Me.txt_quotation_remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_quotation_remark.Name = "txt_quotation_remark"
        Me.txt_quotation_remark.Size = New System.Drawing.Size(579, 26)
        Me.txt_quotation_remark.TabIndex = 300
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 246)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1248, 218)
        Me.GroupControl1.TabIndex = 313
        Me.GroupControl1.Text = " รายการ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column5, Me.Column4, Me.Column6, Me.ColumnLocation, Me.Column8, Me.Column9, Me.Column10, Me.Column14, Me.Column11})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1244, 193)
        Me.DataGridView1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_item, Me.btn_delete_item})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(174, 80)
        '
        'btn_ad_item
        '
        Me.btn_ad_item.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_item.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_item.Image = My.Resources.Resources.add_32x32
        Me.btn_ad_item.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_item.Name = "btn_ad_item"
        Me.btn_ad_item.Size = New System.Drawing.Size(173, 38)
        Me.btn_ad_item.Text = "1.เพิ่มรายการ"
        '
        'btn_delete_item
        '
        Me.btn_delete_item.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_item.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_item.Image = My.Resources.Resources.delete_32x32
        Me.btn_delete_item.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_item.Name = "btn_delete_item"
        Me.btn_delete_item.Size = New System.Drawing.Size(173, 38)
        Me.btn_delete_item.Text = "2.ลบรายการ"
        '
        'Column3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column3.HeaderText = "น้ำหนักจริง"
        Me.Column3.Name = "Column3"
        '
        'Column1
        '
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.FillWeight = 50.0!
        Me.Column2.HeaderText = "#"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column5.HeaderText = "รหัสสินค้า"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column4
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column4.FillWeight = 150.0!
        Me.Column4.HeaderText = "เกรดสินค้า"
        Me.Column4.Name = "Column4"
        '
        'Column6
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column6.FillWeight = 250.0!
        Me.Column6.HeaderText = "สินค้า-ขนาด"
        Me.Column6.Name = "Column6"
        '
        'ColumnLocation
        '
        Me.ColumnLocation.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.ColumnLocation.HeaderText = "สถานะ"
        Me.ColumnLocation.Name = "ColumnLocation"
        '
        'Column8
        '
        Me.Column8.FillWeight = 150.0!
        Me.Column8.HeaderText = "หมายเหตุ"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column9.HeaderText = "จำนวน"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column10.HeaderText = "ราคา/หน่วย"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 110
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column14.HeaderText = "ส่วนลด"
        Me.Column14.Name = "Column14"
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column11.HeaderText = "รวมราคา"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 110
        '
        'frmPipeQuotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 673)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frmPipeQuotation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ใบเสนอราคา"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txt_quotation_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_customer_order_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_customer_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.GroupBox_ContextMessage.ResumeLayout(False)
        Me.GroupBox_ContextMessage.PerformLayout()
        CType(Me.chk_vatType_include.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
