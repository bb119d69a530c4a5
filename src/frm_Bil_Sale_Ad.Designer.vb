Partial Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Bil_Sale_Ad))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_DL_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.Txt_DL_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name = New System.Windows.Forms.TextBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Show_Price = New System.Windows.Forms.TextBox()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Check_Serial_Show = New System.Windows.Forms.CheckBox()
        Me.Btn_Ad_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Scan_Barcode = New System.Windows.Forms.TextBox()
        Me.saleAudienceLabel = New System.Windows.Forms.Label()
        Me.saleConsumer = New System.Windows.Forms.RadioButton()
        Me.saleReseller = New System.Windows.Forms.RadioButton()
        Me.saleAudienceTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_2 = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_1 = New System.Windows.Forms.ComboBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lbl_Notification_bil_sale = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_alert = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Discount_Bil = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Ex_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat_Type = New System.Windows.Forms.ComboBox()
        Me.Txt_Total_Next_vat = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_PriceNext = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Discount = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_DeleteSN = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Ad_Prd2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_DeletePrd = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.Txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(2, 2)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(904, 28)
        Me.Lbl_Title.TabIndex = 50
        Me.Lbl_Title.Text = "เปิดบิลขายสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1297, 186)
        Me.PanelControl1.TabIndex = 51
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Txt_DL_ID)
        Me.PanelControl3.Controls.Add(Me.Txt_DL_Name)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.Txt_Bil_ID)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.Txt_Shop_ID)
        Me.PanelControl3.Controls.Add(Me.Lbl_Title)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.Txt_Shop_Name)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(908, 127)
        Me.PanelControl3.TabIndex = 270
        '
        'Txt_DL_ID
        '
        Me.Txt_DL_ID.EditValue = ""
        Me.Txt_DL_ID.Location = New System.Drawing.Point(95, 66)
        Me.Txt_DL_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_DL_ID.Name = "Txt_DL_ID"
        Me.Txt_DL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_DL_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_DL_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_DL_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_DL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_DL_ID.Size = New System.Drawing.Size(209, 26)
        Me.Txt_DL_ID.TabIndex = 263
        '
        'Txt_DL_Name
        '
        Me.Txt_DL_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_DL_Name.BackColor = System.Drawing.Color.White
        Me.Txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_DL_Name.Location = New System.Drawing.Point(311, 66)
        Me.Txt_DL_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_DL_Name.Multiline = True
        Me.Txt_DL_Name.Name = "Txt_DL_Name"
        Me.Txt_DL_Name.ReadOnly = True
        Me.Txt_DL_Name.Size = New System.Drawing.Size(593, 25)
        Me.Txt_DL_Name.TabIndex = 264
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(28, 72)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl2.TabIndex = 262
        Me.LabelControl2.Text = "รหัสลูกค้า :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(95, 96)
        Me.Txt_Bil_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(209, 26)
        Me.Txt_Bil_ID.TabIndex = 255
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 102)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl1.TabIndex = 254
        Me.LabelControl1.Text = "เลขที่เอกสาร :"
        '
        'Txt_Shop_ID
        '
        Me.Txt_Shop_ID.EditValue = ""
        Me.Txt_Shop_ID.Location = New System.Drawing.Point(95, 36)
        Me.Txt_Shop_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Shop_ID.Name = "Txt_Shop_ID"
        Me.Txt_Shop_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Shop_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Shop_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Shop_ID.Size = New System.Drawing.Size(209, 26)
        Me.Txt_Shop_ID.TabIndex = 237
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(29, 42)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl5.TabIndex = 236
        Me.LabelControl5.Text = "รหัสสาขา :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(395, 95)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(222, 25)
        Me.DateTimePicker1.TabIndex = 257
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(317, 101)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl8.TabIndex = 256
        Me.LabelControl8.Text = "วันที่เอกสาร :"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(311, 36)
        Me.Txt_Shop_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Shop_Name.Multiline = True
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.ReadOnly = True
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(593, 25)
        Me.Txt_Shop_Name.TabIndex = 253
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupControl3.Appearance.Options.UseBorderColor = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Controls.Add(Me.txt_Show_Price)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3.Location = New System.Drawing.Point(910, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(385, 129)
        Me.GroupControl3.TabIndex = 272
        Me.GroupControl3.Text = " รวมราคาสุทธิ"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(154, 111)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl11.TabIndex = 251
        Me.LabelControl11.Text = "รวมราคาสุทธิ"
        '
        'txt_Show_Price
        '
        Me.txt_Show_Price.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Show_Price.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_Show_Price.Font = New System.Drawing.Font("Tahoma", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Show_Price.ForeColor = System.Drawing.Color.Lime
        Me.txt_Show_Price.Location = New System.Drawing.Point(2, 40)
        Me.txt_Show_Price.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Show_Price.Multiline = True
        Me.txt_Show_Price.Name = "txt_Show_Price"
        Me.txt_Show_Price.ReadOnly = True
        Me.txt_Show_Price.Size = New System.Drawing.Size(381, 70)
        Me.txt_Show_Price.TabIndex = 42
        Me.txt_Show_Price.Text = "0.00"
        Me.txt_Show_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Check_Serial_Show)
        Me.PanelControl4.Controls.Add(Me.Btn_Ad_Prd)
        Me.PanelControl4.Controls.Add(Me.PictureBox1)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.Txt_Scan_Barcode)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 131)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1293, 53)
        Me.PanelControl4.TabIndex = 271
        '
        'Check_Serial_Show
        '
        Me.Check_Serial_Show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Serial_Show.AutoSize = True
        Me.Check_Serial_Show.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_Serial_Show.ForeColor = System.Drawing.Color.Blue
        Me.Check_Serial_Show.Location = New System.Drawing.Point(901, 24)
        Me.Check_Serial_Show.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Check_Serial_Show.Name = "Check_Serial_Show"
        Me.Check_Serial_Show.Size = New System.Drawing.Size(158, 20)
        Me.Check_Serial_Show.TabIndex = 269
        Me.Check_Serial_Show.Text = " แสดงเลขประจำตัวสินค้า"
        Me.Check_Serial_Show.UseVisualStyleBackColor = True
        '
        'Btn_Ad_Prd
        '
        Me.Btn_Ad_Prd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Ad_Prd.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Prd.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_Prd.Appearance.Options.UseFont = True
        Me.Btn_Ad_Prd.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad_Prd.ImageOptions.Image = My.Resources.Resources.shoppingcart_32x32
        Me.Btn_Ad_Prd.Location = New System.Drawing.Point(716, 20)
        Me.Btn_Ad_Prd.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Ad_Prd.Name = "Btn_Ad_Prd"
        Me.Btn_Ad_Prd.Size = New System.Drawing.Size(112, 27)
        Me.Btn_Ad_Prd.TabIndex = 265
        Me.Btn_Ad_Prd.Text = " เพิ่มสินค้า"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.bar_code_icon48
        Me.PictureBox1.Location = New System.Drawing.Point(24, 3)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 267
        Me.PictureBox1.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(11, 33)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 14)
        Me.LabelControl4.TabIndex = 268
        Me.LabelControl4.Text = "สแกนบาร์โค้ด"
        '
        'Txt_Scan_Barcode
        '
        Me.Txt_Scan_Barcode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Scan_Barcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Scan_Barcode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Scan_Barcode.Location = New System.Drawing.Point(95, 20)
        Me.Txt_Scan_Barcode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Scan_Barcode.Name = "Txt_Scan_Barcode"
        Me.Txt_Scan_Barcode.Size = New System.Drawing.Size(603, 27)
        Me.Txt_Scan_Barcode.TabIndex = 266
        Me.Txt_Scan_Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'saleAudienceLabel
        '
        Me.saleAudienceLabel.AutoSize = True
        Me.saleAudienceLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saleAudienceLabel.Location = New System.Drawing.Point(10, 105)
        Me.saleAudienceLabel.Margin = New System.Windows.Forms.Padding(0, 6, 6, 0)
        Me.saleAudienceLabel.Name = "saleAudienceLabel"
        Me.saleAudienceLabel.Size = New System.Drawing.Size(80, 16)
        Me.saleAudienceLabel.TabIndex = 0
        Me.saleAudienceLabel.Text = "ประเภทขาย :"
        '
        'saleConsumer
        '
        Me.saleConsumer.AutoSize = True
        Me.saleConsumer.Checked = True
        Me.saleConsumer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saleConsumer.Location = New System.Drawing.Point(97, 105)
        Me.saleConsumer.Margin = New System.Windows.Forms.Padding(12, 4, 12, 0)
        Me.saleConsumer.Name = "saleConsumer"
        Me.saleConsumer.Size = New System.Drawing.Size(173, 20)
        Me.saleConsumer.TabIndex = 1
        Me.saleConsumer.TabStop = True
        Me.saleConsumer.Text = "ขายให้ผู้บริโภค · เริ่มประกัน"
        Me.saleAudienceTip.SetToolTip(Me.saleConsumer, "เริ่มรับประกันอัตโนมัติตามวันที่ใบขาย เมื่อบันทึกขายสำเร็จ ใช้กับผู้บริโภคคนสุดท้าย")
        Me.saleConsumer.UseVisualStyleBackColor = True
        '
        'saleReseller
        '
        Me.saleReseller.AutoSize = True
        Me.saleReseller.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saleReseller.Location = New System.Drawing.Point(287, 105)
        Me.saleReseller.Margin = New System.Windows.Forms.Padding(12, 4, 12, 0)
        Me.saleReseller.Name = "saleReseller"
        Me.saleReseller.Size = New System.Drawing.Size(251, 20)
        Me.saleReseller.TabIndex = 2
        Me.saleReseller.Text = "ขายให้ร้านค้าเพื่อขายต่อ · ยังไม่เริ่มประกัน"
        Me.saleAudienceTip.SetToolTip(Me.saleReseller, "ยังไม่เริ่มรับประกัน เนื่องจากร้านค้ายังนำสินค้าไปขายต่อ")
        Me.saleReseller.UseVisualStyleBackColor = True
        Me.saleReseller.Visible = False
        '
        'saleAudienceTip
        '
        Me.saleAudienceTip.AutoPopDelay = 15000
        Me.saleAudienceTip.InitialDelay = 300
        Me.saleAudienceTip.ReshowDelay = 100
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(31, 72)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl9.TabIndex = 261
        Me.LabelControl9.Text = "ผู้รับเงิน :"
        '
        'Txt_EM_2
        '
        Me.Txt_EM_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_2.BackColor = System.Drawing.Color.White
        Me.Txt_EM_2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_2.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_2.FormattingEnabled = True
        Me.Txt_EM_2.Location = New System.Drawing.Point(86, 69)
        Me.Txt_EM_2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_EM_2.Name = "Txt_EM_2"
        Me.Txt_EM_2.Size = New System.Drawing.Size(246, 25)
        Me.Txt_EM_2.TabIndex = 260
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(41, 42)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl6.TabIndex = 259
        Me.LabelControl6.Text = "ผู้ขาย :"
        '
        'Txt_EM_1
        '
        Me.Txt_EM_1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_1.BackColor = System.Drawing.Color.White
        Me.Txt_EM_1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_1.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_1.FormattingEnabled = True
        Me.Txt_EM_1.Location = New System.Drawing.Point(86, 38)
        Me.Txt_EM_1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_EM_1.Name = "Txt_EM_1"
        Me.Txt_EM_1.Size = New System.Drawing.Size(246, 25)
        Me.Txt_EM_1.TabIndex = 258
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.saleAudienceLabel)
        Me.PanelControl2.Controls.Add(Me.saleReseller)
        Me.PanelControl2.Controls.Add(Me.saleConsumer)
        Me.PanelControl2.Controls.Add(Me.lbl_Notification_bil_sale)
        Me.PanelControl2.Controls.Add(Me.lbl_alert)
        Me.PanelControl2.Controls.Add(Me.Txt_Discount_Bil)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.Txt_Remark)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.btn_Save)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Qty)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.Txt_EM_2)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Ex_Vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.Txt_EM_1)
        Me.PanelControl2.Controls.Add(Me.Txt_Vat_Type)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Next_vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.Txt_Vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_PriceNext)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Discount)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 460)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1297, 213)
        Me.PanelControl2.TabIndex = 52
        '
        'lbl_Notification_bil_sale
        '
        Me.lbl_Notification_bil_sale.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_Notification_bil_sale.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lbl_Notification_bil_sale.Appearance.Options.UseFont = True
        Me.lbl_Notification_bil_sale.Appearance.Options.UseForeColor = True
        Me.lbl_Notification_bil_sale.Location = New System.Drawing.Point(74, 138)
        Me.lbl_Notification_bil_sale.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbl_Notification_bil_sale.Name = "lbl_Notification_bil_sale"
        Me.lbl_Notification_bil_sale.Size = New System.Drawing.Size(308, 19)
        Me.lbl_Notification_bil_sale.TabIndex = 265
        Me.lbl_Notification_bil_sale.Text = "** กรุณาตรวจสอบรายการในบิลอีกครั้ง **"
        '
        'lbl_alert
        '
        Me.lbl_alert.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_alert.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lbl_alert.Appearance.Options.UseFont = True
        Me.lbl_alert.Appearance.Options.UseForeColor = True
        Me.lbl_alert.Location = New System.Drawing.Point(544, 189)
        Me.lbl_alert.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbl_alert.Name = "lbl_alert"
        Me.lbl_alert.Size = New System.Drawing.Size(67, 16)
        Me.lbl_alert.TabIndex = 264
        Me.lbl_alert.Text = "** Alert **"
        '
        'Txt_Discount_Bil
        '
        Me.Txt_Discount_Bil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Discount_Bil.BackColor = System.Drawing.Color.White
        Me.Txt_Discount_Bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Discount_Bil.ForeColor = System.Drawing.Color.Black
        Me.Txt_Discount_Bil.Location = New System.Drawing.Point(1105, 35)
        Me.Txt_Discount_Bil.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Discount_Bil.Name = "Txt_Discount_Bil"
        Me.Txt_Discount_Bil.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Discount_Bil.TabIndex = 263
        Me.Txt_Discount_Bil.Text = "0.00"
        Me.Txt_Discount_Bil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(1013, 40)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl7.TabIndex = 262
        Me.LabelControl7.Text = "ส่วนลดท้ายบิล :"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(86, 9)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(562, 23)
        Me.Txt_Remark.TabIndex = 259
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(17, 12)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 16)
        Me.Label14.TabIndex = 258
        Me.Label14.Text = "หมายเหตุ :"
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
        Me.btn_Save.Location = New System.Drawing.Point(605, 138)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(197, 44)
        Me.btn_Save.TabIndex = 257
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(809, 6)
        Me.Txt_Total_Qty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.ReadOnly = True
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Qty.TabIndex = 256
        Me.Txt_Total_Qty.Text = "0.00"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(738, 12)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 255
        Me.LabelControl3.Text = "รวมจำนวน :"
        '
        'Txt_Total_Ex_Vat
        '
        Me.Txt_Total_Ex_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Ex_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Ex_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Ex_Vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Ex_Vat.Location = New System.Drawing.Point(1105, 121)
        Me.Txt_Total_Ex_Vat.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
        Me.Txt_Total_Ex_Vat.ReadOnly = True
        Me.Txt_Total_Ex_Vat.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Ex_Vat.TabIndex = 254
        Me.Txt_Total_Ex_Vat.Text = "0.00"
        Me.Txt_Total_Ex_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(992, 126)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl18.TabIndex = 253
        Me.LabelControl18.Text = "รวมราคาก่อนภาษี  :"
        '
        'Txt_Vat_Type
        '
        Me.Txt_Vat_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Vat_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Vat_Type.BackColor = System.Drawing.Color.White
        Me.Txt_Vat_Type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat_Type.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Vat_Type.FormattingEnabled = True
        Me.Txt_Vat_Type.Items.AddRange(New Object() {"Non-Vat", "in-Vat", "Ex-Vat"})
        Me.Txt_Vat_Type.Location = New System.Drawing.Point(895, 153)
        Me.Txt_Vat_Type.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Vat_Type.Name = "Txt_Vat_Type"
        Me.Txt_Vat_Type.Size = New System.Drawing.Size(84, 22)
        Me.Txt_Vat_Type.TabIndex = 252
        Me.Txt_Vat_Type.Text = "Non-Vat"
        '
        'Txt_Total_Next_vat
        '
        Me.Txt_Total_Next_vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Next_vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Next_vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Next_vat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Next_vat.Location = New System.Drawing.Point(1105, 179)
        Me.Txt_Total_Next_vat.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Total_Next_vat.Name = "Txt_Total_Next_vat"
        Me.Txt_Total_Next_vat.ReadOnly = True
        Me.Txt_Total_Next_vat.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Next_vat.TabIndex = 251
        Me.Txt_Total_Next_vat.Text = "0.00"
        Me.Txt_Total_Next_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(970, 184)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl17.TabIndex = 250
        Me.LabelControl17.Text = "ราคารวมภาษีมูลค่าเพิ่ม :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Vat.Location = New System.Drawing.Point(1105, 150)
        Me.Txt_Vat.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Vat.TabIndex = 249
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(984, 155)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl16.TabIndex = 248
        Me.LabelControl16.Text = "ภาษีมูลค่าเพิ่ม 7 %  :"
        '
        'Txt_Total_PriceNext
        '
        Me.Txt_Total_PriceNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_PriceNext.BackColor = System.Drawing.Color.White
        Me.Txt_Total_PriceNext.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_PriceNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_PriceNext.Location = New System.Drawing.Point(1105, 92)
        Me.Txt_Total_PriceNext.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Total_PriceNext.Name = "Txt_Total_PriceNext"
        Me.Txt_Total_PriceNext.ReadOnly = True
        Me.Txt_Total_PriceNext.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_PriceNext.TabIndex = 247
        Me.Txt_Total_PriceNext.Text = "0.00"
        Me.Txt_Total_PriceNext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(984, 97)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl15.TabIndex = 246
        Me.LabelControl15.Text = "รวมราคาหลังส่วนลด :"
        '
        'Txt_Total_Discount
        '
        Me.Txt_Total_Discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Discount.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Discount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Discount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Total_Discount.Location = New System.Drawing.Point(1105, 64)
        Me.Txt_Total_Discount.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Total_Discount.Name = "Txt_Total_Discount"
        Me.Txt_Total_Discount.ReadOnly = True
        Me.Txt_Total_Discount.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Discount.TabIndex = 245
        Me.Txt_Total_Discount.Text = "0.00"
        Me.Txt_Total_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(1032, 69)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl14.TabIndex = 244
        Me.LabelControl14.Text = "รวมส่วนลด :"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price.Location = New System.Drawing.Point(1105, 6)
        Me.Txt_Total_Price.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Price.TabIndex = 243
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(1044, 12)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl10.TabIndex = 242
        Me.LabelControl10.Text = "รวมราคา :"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.ListView2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(956, 186)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(341, 274)
        Me.GroupControl2.TabIndex = 114
        Me.GroupControl2.Text = "2.  หมายเลข Serialnumber"
        Me.GroupControl2.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 24)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(337, 248)
        Me.ListView2.TabIndex = 4
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "*"
        Me.ColumnHeader8.Width = 30
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "บาร์โค้ด"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "   รายการสินค้า"
        Me.ColumnHeader10.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "เลข Serial Number"
        Me.ColumnHeader11.Width = 200
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "P_Price"
        Me.ColumnHeader12.Width = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_DeleteSN})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(251, 42)
        '
        'Btn_DeleteSN
        '
        Me.Btn_DeleteSN.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_DeleteSN.ForeColor = System.Drawing.Color.Red
        Me.Btn_DeleteSN.Image = CType(resources.GetObject("Btn_DeleteSN.Image"), System.Drawing.Image)
        Me.Btn_DeleteSN.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_DeleteSN.Name = "Btn_DeleteSN"
        Me.Btn_DeleteSN.Size = New System.Drawing.Size(250, 38)
        Me.Btn_DeleteSN.Text = " เอาบรายการ SN ออก"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 186)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(950, 274)
        Me.GroupControl1.TabIndex = 116
        Me.GroupControl1.Text = " 1. รายการสินค้า"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 35
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column11, Me.Column8, Me.Column9, Me.Column10, Me.Column12})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 24)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 40
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(946, 248)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column1.FillWeight = 30.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "*"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column3.HeaderText = "บาร์โค้ด"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column4.FillWeight = 300.0!
        Me.Column4.HeaderText = "รายการสินค้า"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column5.FillWeight = 80.0!
        Me.Column5.HeaderText = "จำนวน"
        Me.Column5.Name = "Column5"
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column6
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column6.FillWeight = 60.0!
        Me.Column6.HeaderText = "หน่วยนับ"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column7
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column7.HeaderText = "ราคา/หน่วย"
        Me.Column7.Name = "Column7"
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column11
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column11.HeaderText = "รวมราคา"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column8.FillWeight = 80.0!
        Me.Column8.HeaderText = "ส่วนลด %"
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column9
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column9.HeaderText = "ส่วนลด"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column10
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column10.HeaderText = "รวมส่วนลด"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column12.FillWeight = 120.0!
        Me.Column12.HeaderText = "รวมราคาสุทธิ"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Ad_Prd2, Me.Btn_DeletePrd})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(228, 80)
        '
        'Btn_Ad_Prd2
        '
        Me.Btn_Ad_Prd2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Prd2.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_Prd2.Image = My.Resources.Resources.shoppingcart_32x32
        Me.Btn_Ad_Prd2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Ad_Prd2.Name = "Btn_Ad_Prd2"
        Me.Btn_Ad_Prd2.Size = New System.Drawing.Size(227, 38)
        Me.Btn_Ad_Prd2.Text = "1. เพิ่มรายการสินค้า"
        '
        'Btn_DeletePrd
        '
        Me.Btn_DeletePrd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DeletePrd.ForeColor = System.Drawing.Color.Red
        Me.Btn_DeletePrd.Image = CType(resources.GetObject("Btn_DeletePrd.Image"), System.Drawing.Image)
        Me.Btn_DeletePrd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_DeletePrd.Name = "Btn_DeletePrd"
        Me.Btn_DeletePrd.Size = New System.Drawing.Size(227, 38)
        Me.Btn_DeletePrd.Text = "2. ลบรายการสินค้า"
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
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(950, 186)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 274)
        Me.SplitterControl1.TabIndex = 117
        Me.SplitterControl1.TabStop = False
        '
        'frm_Bil_Sale_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1297, 673)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frm_Bil_Sale_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ขายสินค้าและบริการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.Txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
