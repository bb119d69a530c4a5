Partial Class frm_Product
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Chk_Open_Price_Sale_IF = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Prd_SN = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Prd_Link = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Prd_Low = New DevExpress.XtraEditors.CheckEdit()
        Me.Combo_grp = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_print_Barcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductID_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl3_Serial = New DevExpress.XtraEditors.GroupControl()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Return_to_Recive = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Return_Sale = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Prd_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Search_SN = New System.Windows.Forms.TextBox()
        Me.Combo_Status_SN = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImportProductLinkFormExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Open_Lis_Prd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ลบออกจากรายการToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Combo_Status_Link = New System.Windows.Forms.ComboBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_searchLink_Prd = New System.Windows.Forms.TextBox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btn_Delete = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Ad_Save = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Chk_Open_Price_Sale_IF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Prd_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Prd_Link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Prd_Low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl3_Serial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3_Serial.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Chk_Open_Price_Sale_IF)
        Me.PanelControl1.Controls.Add(Me.Chk_Prd_SN)
        Me.PanelControl1.Controls.Add(Me.Chk_Prd_Link)
        Me.PanelControl1.Controls.Add(Me.Chk_Prd_Low)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 27)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1247, 41)
        Me.PanelControl1.TabIndex = 0
        '
        'Chk_Open_Price_Sale_IF
        '
        Me.Chk_Open_Price_Sale_IF.Location = New System.Drawing.Point(502, 6)
        Me.Chk_Open_Price_Sale_IF.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Open_Price_Sale_IF.Name = "Chk_Open_Price_Sale_IF"
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.Options.UseFont = True
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Open_Price_Sale_IF.Properties.Caption = "สินค้า ที่ตั้งราคาขายตามเงื่อนไขจำนวน"
        Me.Chk_Open_Price_Sale_IF.Size = New System.Drawing.Size(252, 20)
        Me.Chk_Open_Price_Sale_IF.TabIndex = 55
        '
        'Chk_Prd_SN
        '
        Me.Chk_Prd_SN.Location = New System.Drawing.Point(780, 8)
        Me.Chk_Prd_SN.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Prd_SN.Name = "Chk_Prd_SN"
        Me.Chk_Prd_SN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Prd_SN.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Chk_Prd_SN.Properties.Appearance.Options.UseFont = True
        Me.Chk_Prd_SN.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Prd_SN.Properties.Caption = "สินค้าเก็บสต็อกเลข Serialnumber"
        Me.Chk_Prd_SN.Size = New System.Drawing.Size(258, 20)
        Me.Chk_Prd_SN.TabIndex = 53
        '
        'Chk_Prd_Link
        '
        Me.Chk_Prd_Link.Location = New System.Drawing.Point(13, 6)
        Me.Chk_Prd_Link.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Prd_Link.Name = "Chk_Prd_Link"
        Me.Chk_Prd_Link.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Prd_Link.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Prd_Link.Properties.Appearance.Options.UseFont = True
        Me.Chk_Prd_Link.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Prd_Link.Properties.Caption = "สินค้า ที่มีการเชื่อมโยงการตัดสต็อก"
        Me.Chk_Prd_Link.Size = New System.Drawing.Size(224, 20)
        Me.Chk_Prd_Link.TabIndex = 52
        '
        'Chk_Prd_Low
        '
        Me.Chk_Prd_Low.Location = New System.Drawing.Point(244, 7)
        Me.Chk_Prd_Low.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Prd_Low.Name = "Chk_Prd_Low"
        Me.Chk_Prd_Low.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Prd_Low.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Chk_Prd_Low.Properties.Appearance.Options.UseFont = True
        Me.Chk_Prd_Low.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Prd_Low.Properties.Caption = "ลำดับ AZ สินค้า ที่มีจำนวน ใก้ลหมด"
        Me.Chk_Prd_Low.Size = New System.Drawing.Size(232, 20)
        Me.Chk_Prd_Low.TabIndex = 21
        '
        'Combo_grp
        '
        Me.Combo_grp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_grp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_grp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_grp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Combo_grp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_grp.ForeColor = System.Drawing.Color.Black
        Me.Combo_grp.FormattingEnabled = True
        Me.Combo_grp.Location = New System.Drawing.Point(37, 4)
        Me.Combo_grp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_grp.Name = "Combo_grp"
        Me.Combo_grp.Size = New System.Drawing.Size(224, 28)
        Me.Combo_grp.TabIndex = 49
        Me.Combo_grp.Text = "ทั้งหมด"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(2, 4)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "ค้นหา"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl3_Serial)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 68)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1247, 660)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 65)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(511, 593)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "รายการสินค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader24, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader35})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(507, 568)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "วันที่สร้าง"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "หมายเลขสินค้า"
        Me.ColumnHeader3.Width = 160
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ชื่อสินค้า"
        Me.ColumnHeader4.Width = 220
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "รายละเอียดสินค้า"
        Me.ColumnHeader5.Width = 220
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "จำนวนคงเหลือ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 140
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "หน่วยนับ"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 120
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "จำนวนภายในหน่วย"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 200
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "หน่วยย่อยคงเหลือ"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 200
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ต้นทุน/หน่วย"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 140
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ราคาขาย/หน่วย"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 140
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "รวมราคาต้นทุน"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 140
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รวมราคาขาย"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader13.Width = 140
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "รหัสกลุ่มสินค้า"
        Me.ColumnHeader14.Width = 140
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "ชื่อกลุ่มสินค้า"
        Me.ColumnHeader15.Width = 140
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "สินค้า หรือ บริการ"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 140
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "เตือนที่จำนวน"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader17.Width = 140
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "ส่วนลด %"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 140
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "แต้ม (Point)"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 140
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "รูปแบบของหน่วยนับ"
        Me.ColumnHeader30.Width = 200
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "รูปแบบการเก็บสต็อก"
        Me.ColumnHeader31.Width = 200
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "รูปแบบของราคาขาย"
        Me.ColumnHeader32.Width = 200
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "ราคาต้นทุนเฉลี่ย/หน่วย"
        Me.ColumnHeader35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader35.Width = 200
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_print_Barcode, Me.ImportExcelToolStripMenuItem, Me.ExportExcelToolStripMenuItem, Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem, Me.ProductID_Edit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(314, 194)
        '
        'ToolStrip_print_Barcode
        '
        Me.ToolStrip_print_Barcode.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_print_Barcode.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip_print_Barcode.Image = CType(resources.GetObject("ToolStrip_print_Barcode.Image"), System.Drawing.Image)
        Me.ToolStrip_print_Barcode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_print_Barcode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_print_Barcode.Name = "ToolStrip_print_Barcode"
        Me.ToolStrip_print_Barcode.Size = New System.Drawing.Size(313, 38)
        Me.ToolStrip_print_Barcode.Text = "Print Barcode พิมพ์บาร์โค้ดสินค้า"
        '
        'ImportExcelToolStripMenuItem
        '
        Me.ImportExcelToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportExcelToolStripMenuItem.Image = CType(resources.GetObject("ImportExcelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportExcelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportExcelToolStripMenuItem.Name = "ImportExcelToolStripMenuItem"
        Me.ImportExcelToolStripMenuItem.Size = New System.Drawing.Size(313, 38)
        Me.ImportExcelToolStripMenuItem.Text = "Import Excel  นำเข้า"
        '
        'ExportExcelToolStripMenuItem
        '
        Me.ExportExcelToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportExcelToolStripMenuItem.Image = CType(resources.GetObject("ExportExcelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportExcelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportExcelToolStripMenuItem.Name = "ExportExcelToolStripMenuItem"
        Me.ExportExcelToolStripMenuItem.Size = New System.Drawing.Size(313, 38)
        Me.ExportExcelToolStripMenuItem.Text = "Export Excel  ส่งออก"
        '
        'PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem
        '
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Image = CType(resources.GetObject("PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Name = "PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem"
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Size = New System.Drawing.Size(313, 38)
        Me.PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Text = "Product Setting ตั้งค่ารายการข้อมูลสินค้า"
        '
        'ProductID_Edit
        '
        Me.ProductID_Edit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductID_Edit.ForeColor = System.Drawing.Color.Red
        Me.ProductID_Edit.Image = CType(resources.GetObject("ProductID_Edit.Image"), System.Drawing.Image)
        Me.ProductID_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ProductID_Edit.Name = "ProductID_Edit"
        Me.ProductID_Edit.Size = New System.Drawing.Size(313, 38)
        Me.ProductID_Edit.Text = "Product ID Edit เปลี่ยนแปลงหมายเลขสินค้า"
        '
        'GroupControl3_Serial
        '
        Me.GroupControl3_Serial.Controls.Add(Me.ListView3)
        Me.GroupControl3_Serial.Controls.Add(Me.PanelControl3)
        Me.GroupControl3_Serial.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3_Serial.Location = New System.Drawing.Point(513, 65)
        Me.GroupControl3_Serial.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl3_Serial.Name = "GroupControl3_Serial"
        Me.GroupControl3_Serial.Size = New System.Drawing.Size(492, 593)
        Me.GroupControl3_Serial.TabIndex = 10
        Me.GroupControl3_Serial.Text = "รายการสินค้าหมายเลข Serieal"
        '
        'ListView3
        '
        Me.ListView3.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28})
        Me.ListView3.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.FullRowSelect = True
        Me.ListView3.GridLines = True
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(2, 66)
        Me.ListView3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(488, 525)
        Me.ListView3.TabIndex = 2
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "*"
        Me.ColumnHeader23.Width = 30
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "หมายเลขสินค้า"
        Me.ColumnHeader25.Width = 120
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "     ชื่อ สินค้า"
        Me.ColumnHeader26.Width = 140
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "หมายเลข Serieal"
        Me.ColumnHeader27.Width = 200
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "สถานะ Serial"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 120
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Return_to_Recive, Me.Btn_Return_Sale})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(288, 52)
        '
        'Btn_Return_to_Recive
        '
        Me.Btn_Return_to_Recive.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Return_to_Recive.ForeColor = System.Drawing.Color.Green
        Me.Btn_Return_to_Recive.Image = CType(resources.GetObject("Btn_Return_to_Recive.Image"), System.Drawing.Image)
        Me.Btn_Return_to_Recive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Return_to_Recive.Name = "Btn_Return_to_Recive"
        Me.Btn_Return_to_Recive.Size = New System.Drawing.Size(287, 24)
        Me.Btn_Return_to_Recive.Text = "1. RETURN คืนสถานะเป็น ( RECIVE  )"
        '
        'Btn_Return_Sale
        '
        Me.Btn_Return_Sale.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Return_Sale.ForeColor = System.Drawing.Color.Red
        Me.Btn_Return_Sale.Image = CType(resources.GetObject("Btn_Return_Sale.Image"), System.Drawing.Image)
        Me.Btn_Return_Sale.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Return_Sale.Name = "Btn_Return_Sale"
        Me.Btn_Return_Sale.Size = New System.Drawing.Size(287, 24)
        Me.Btn_Return_Sale.Text = "2. RETURN คืนสถานะเป็น ( SALE  )"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Lbl_Prd_ID)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.Txt_Search_SN)
        Me.PanelControl3.Controls.Add(Me.Combo_Status_SN)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(488, 43)
        Me.PanelControl3.TabIndex = 3
        '
        'Lbl_Prd_ID
        '
        Me.Lbl_Prd_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prd_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Prd_ID.Appearance.Options.UseFont = True
        Me.Lbl_Prd_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Prd_ID.Location = New System.Drawing.Point(41, 15)
        Me.Lbl_Prd_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_Prd_ID.Name = "Lbl_Prd_ID"
        Me.Lbl_Prd_ID.Size = New System.Drawing.Size(12, 16)
        Me.Lbl_Prd_ID.TabIndex = 55
        Me.Lbl_Prd_ID.Text = "..."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(6, 15)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = "รหัส"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(377, 14)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl4.TabIndex = 53
        Me.LabelControl4.Text = "ค้นหา Serial"
        '
        'Txt_Search_SN
        '
        Me.Txt_Search_SN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_SN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_SN.Location = New System.Drawing.Point(468, 7)
        Me.Txt_Search_SN.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Search_SN.Name = "Txt_Search_SN"
        Me.Txt_Search_SN.Size = New System.Drawing.Size(184, 23)
        Me.Txt_Search_SN.TabIndex = 52
        Me.Txt_Search_SN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo_Status_SN
        '
        Me.Combo_Status_SN.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Status_SN.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Status_SN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Status_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Status_SN.ForeColor = System.Drawing.Color.Black
        Me.Combo_Status_SN.FormattingEnabled = True
        Me.Combo_Status_SN.Location = New System.Drawing.Point(250, 9)
        Me.Combo_Status_SN.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Status_SN.Name = "Combo_Status_SN"
        Me.Combo_Status_SN.Size = New System.Drawing.Size(122, 24)
        Me.Combo_Status_SN.TabIndex = 51
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(201, 15)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl3.TabIndex = 50
        Me.LabelControl3.Text = "สถานะ"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.ListView2)
        Me.GroupControl2.Controls.Add(Me.PanelControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(1005, 65)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(240, 593)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "รายการสินค้าเชื่อมโยงตัดสต็อก"
        '
        'ListView2
        '
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.AllowDrop = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader22, Me.ColumnHeader29})
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 60)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(236, 531)
        Me.ListView2.TabIndex = 9
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "*"
        Me.ColumnHeader19.Width = 30
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "หมายเลขสินค้าที่ขาย"
        Me.ColumnHeader20.Width = 110
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "หมายเลขเชื่อมโยงตัด"
        Me.ColumnHeader21.Width = 110
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "ชื่อรายการสินค้า"
        Me.ColumnHeader33.Width = 140
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "หน่วยนับ"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "จำนวนตัดสต็อก"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 140
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "สถานะ"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportProductLinkFormExcelToolStripMenuItem, Me.ToolStrip_Open_Lis_Prd, Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem, Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem, Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem, Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem, Me.ลบออกจากรายการToolStripMenuItem, Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(442, 308)
        '
        'ImportProductLinkFormExcelToolStripMenuItem
        '
        Me.ImportProductLinkFormExcelToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportProductLinkFormExcelToolStripMenuItem.Image = CType(resources.GetObject("ImportProductLinkFormExcelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportProductLinkFormExcelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportProductLinkFormExcelToolStripMenuItem.Name = "ImportProductLinkFormExcelToolStripMenuItem"
        Me.ImportProductLinkFormExcelToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.ImportProductLinkFormExcelToolStripMenuItem.Text = "Import Product Link  Excel  นำเข้า"
        '
        'ToolStrip_Open_Lis_Prd
        '
        Me.ToolStrip_Open_Lis_Prd.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Open_Lis_Prd.Image = CType(resources.GetObject("ToolStrip_Open_Lis_Prd.Image"), System.Drawing.Image)
        Me.ToolStrip_Open_Lis_Prd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Open_Lis_Prd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_Open_Lis_Prd.Name = "ToolStrip_Open_Lis_Prd"
        Me.ToolStrip_Open_Lis_Prd.Size = New System.Drawing.Size(441, 38)
        Me.ToolStrip_Open_Lis_Prd.Text = "Export Product Link  Excel  ส่งออก"
        '
        'ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem
        '
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Image = CType(resources.GetObject("ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Name = "ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem"
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Text = "ตั้งค่าเป็น การเชื่อมโยงการตัดสต้อกแบบ ลัง แพ็ค ชอง"
        '
        'เอาการเชอมโยงการตดสตอกออกToolStripMenuItem
        '
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Image = CType(resources.GetObject("เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Image"), System.Drawing.Image)
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Name = "เอาการเชอมโยงการตดสตอกออกToolStripMenuItem"
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Text = "ยกเลิก การเชื่อมโยงการตัดสต็อกออก"
        '
        'ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem
        '
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.ForeColor = System.Drawing.Color.Navy
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Image = CType(resources.GetObject("ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Name = "ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem"
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Text = "ตั้งค่าเป็น หน่วยย่อยสุด (ใช้นับสต็อก)"
        '
        'ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem
        '
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.ForeColor = System.Drawing.Color.Navy
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Image = CType(resources.GetObject("ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Name = "ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem"
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Text = "ยกเลิก หน่วยย่อยสุด (ไม่ใช้นับสต็อก)"
        '
        'ลบออกจากรายการToolStripMenuItem
        '
        Me.ลบออกจากรายการToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ลบออกจากรายการToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.ลบออกจากรายการToolStripMenuItem.Image = CType(resources.GetObject("ลบออกจากรายการToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ลบออกจากรายการToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ลบออกจากรายการToolStripMenuItem.Name = "ลบออกจากรายการToolStripMenuItem"
        Me.ลบออกจากรายการToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.ลบออกจากรายการToolStripMenuItem.Text = "ลบออกจากรายการ"
        '
        'ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem
        '
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Image = CType(resources.GetObject("ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Name = "ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem"
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Size = New System.Drawing.Size(441, 38)
        Me.ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Text = "ลบหมายเลขเชื่อมโยงที่ยังไม่มีหมายเลขหรือรายการสินค้าในระบบ ทั้งหมด"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Combo_Status_Link)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.CheckButton3)
        Me.PanelControl4.Controls.Add(Me.LabelControl6)
        Me.PanelControl4.Controls.Add(Me.Txt_searchLink_Prd)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(236, 37)
        Me.PanelControl4.TabIndex = 11
        '
        'Combo_Status_Link
        '
        Me.Combo_Status_Link.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Status_Link.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Status_Link.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Status_Link.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Status_Link.ForeColor = System.Drawing.Color.Black
        Me.Combo_Status_Link.FormattingEnabled = True
        Me.Combo_Status_Link.Location = New System.Drawing.Point(72, 4)
        Me.Combo_Status_Link.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Status_Link.Name = "Combo_Status_Link"
        Me.Combo_Status_Link.Size = New System.Drawing.Size(185, 23)
        Me.Combo_Status_Link.TabIndex = 56
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(6, 10)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl7.TabIndex = 55
        Me.LabelControl7.Text = "ค้นหาตาม"
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.ImageOptions.Image = CType(resources.GetObject("CheckButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(476, 5)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(69, 27)
        Me.CheckButton3.TabIndex = 54
        Me.CheckButton3.Text = "Reset"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(265, 7)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl6.TabIndex = 53
        Me.LabelControl6.Text = "ค้นหา"
        '
        'Txt_searchLink_Prd
        '
        Me.Txt_searchLink_Prd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_searchLink_Prd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_searchLink_Prd.Location = New System.Drawing.Point(307, 4)
        Me.Txt_searchLink_Prd.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_searchLink_Prd.Name = "Txt_searchLink_Prd"
        Me.Txt_searchLink_Prd.Size = New System.Drawing.Size(160, 23)
        Me.Txt_searchLink_Prd.TabIndex = 52
        Me.Txt_searchLink_Prd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1243, 63)
        Me.GroupControl4.TabIndex = 11
        Me.GroupControl4.Text = "ค้นหาข้อมูลสินค้า"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.193038!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.36922!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.06061!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.745685!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.400459!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.58688!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.36866!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 311.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_Delete, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Search, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_Edit, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton1, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_Ad_Save, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_Search, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Combo_grp, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1239, 36)
        Me.TableLayoutPanel1.TabIndex = 56
        '
        'btn_Delete
        '
        Me.btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Delete.Appearance.Options.UseFont = True
        Me.btn_Delete.Appearance.Options.UseForeColor = True
        Me.btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Delete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn_Delete.ImageOptions.Image = CType(resources.GetObject("btn_Delete.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Delete.Location = New System.Drawing.Point(833, 4)
        Me.btn_Delete.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(90, 28)
        Me.btn_Delete.TabIndex = 14
        Me.btn_Delete.Text = "ลบออก"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = CType(resources.GetObject("Btn_Search.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Search.Location = New System.Drawing.Point(516, 4)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(64, 28)
        Me.Btn_Search.TabIndex = 54
        Me.Btn_Search.Text = "ค้นหา"
        '
        'btn_Edit
        '
        Me.btn_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Edit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Edit.Appearance.Options.UseFont = True
        Me.btn_Edit.Appearance.Options.UseForeColor = True
        Me.btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn_Edit.ImageOptions.Image = My.Resources.Resources.editname_32x32
        Me.btn_Edit.Location = New System.Drawing.Point(747, 4)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(82, 28)
        Me.btn_Edit.TabIndex = 13
        Me.btn_Edit.Text = "แก้ไข"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(589, 4)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(65, 28)
        Me.CheckButton1.TabIndex = 19
        Me.CheckButton1.Text = "Reset"
        '
        'btn_Ad_Save
        '
        Me.btn_Ad_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ad_Save.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Ad_Save.Appearance.Options.UseFont = True
        Me.btn_Ad_Save.Appearance.Options.UseForeColor = True
        Me.btn_Ad_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Ad_Save.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn_Ad_Save.ImageOptions.Image = My.Resources.Resources.addfile_32x32
        Me.btn_Ad_Save.Location = New System.Drawing.Point(659, 4)
        Me.btn_Ad_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Ad_Save.Name = "btn_Ad_Save"
        Me.btn_Ad_Save.Size = New System.Drawing.Size(84, 28)
        Me.btn_Ad_Save.TabIndex = 12
        Me.btn_Ad_Save.Text = "เพิ่ม"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.Black
        Me.txt_Search.Location = New System.Drawing.Point(265, 4)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(247, 27)
        Me.txt_Search.TabIndex = 55
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(1247, 27)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "จัดการรายการสินค้า"
        '
        'frm_Product
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 728)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.TextBox1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Product.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Name = "frm_Product"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายการสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Chk_Open_Price_Sale_IF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Prd_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Prd_Link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Prd_Low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl3_Serial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3_Serial.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
