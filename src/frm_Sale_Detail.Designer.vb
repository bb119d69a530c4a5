Partial Class frm_Sale_Detail
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Sale_Detail))
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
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
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Open_Lis1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Close_Lis1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader64 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader65 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader66 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader67 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader68 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListView5_SN = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader51 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Lbl_Bil_Head2 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Preview = New DevExpress.XtraEditors.CheckButton()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_shp_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_TaxID = New DevExpress.XtraEditors.LabelControl()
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_SA_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.Btn_Confirm = New DevExpress.XtraEditors.CheckButton()
        Me.DateTimePicker1_Sale = New System.Windows.Forms.DateTimePicker()
        Me.Btn_Return_Bill = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Sale_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_DiscountNex = New System.Windows.Forms.TextBox()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_SaleNex_Ex_Vat = New System.Windows.Forms.TextBox()
        Me.Lbl_E_point = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_แต้ม = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_รวมแต้ม = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cascear = New System.Windows.Forms.TextBox()
        Me.Txt_PC_name = New System.Windows.Forms.TextBox()
        Me.Lbl_Money = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Money_Credid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Money_Chang = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_U_point = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_Receipet = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_BK_Detail = New System.Windows.Forms.ComboBox()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.Group_Recive_Monney = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Credit_Monney = New System.Windows.Forms.TextBox()
        Me.Txt_Cas_Monney = New System.Windows.Forms.TextBox()
        Me.Combo_Credit_Card = New System.Windows.Forms.ComboBox()
        Me.Lbl_Credit_Card = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Time_Date = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Print_Remark_to_Receipe = New DevExpress.XtraEditors.CheckEdit()
        Me.Lbl_Remark_Bill = New DevExpress.XtraEditors.LabelControl()
        Me.Vat_Type = New System.Windows.Forms.ComboBox()
        Me.Txt_Bil_Head1 = New System.Windows.Forms.ComboBox()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SA_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_Recive_Monney, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Recive_Monney.SuspendLayout()
        CType(Me.Chk_Print_Remark_to_Receipe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(35, 30)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl18.TabIndex = 51
        Me.LabelControl18.Text = "เลขที่หน้าร้าน"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.XtraTabControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(13, 219)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1140, 275)
        Me.GroupControl2.TabIndex = 63
        Me.GroupControl2.Text = "รายการสินค้า"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(2, 23)
        Me.XtraTabControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl2.Size = New System.Drawing.Size(1136, 250)
        Me.XtraTabControl2.TabIndex = 34
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5, Me.XtraTabPage4, Me.XtraTabPage1})
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage4.ImageOptions.Image = CType(resources.GetObject("XtraTabPage4.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1128, 217)
        Me.XtraTabPage4.Text = "  รายการสินค้า  "
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.ListView1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1128, 217)
        Me.GroupControl4.TabIndex = 31
        Me.GroupControl4.Text = "รายการสินค้าย่อย"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader9})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1124, 192)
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
        Me.ColumnHeader3.Text = "รายการสินค้า"
        Me.ColumnHeader3.Width = 300
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "หน่วยนับ"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 65
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "จำนวน"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 65
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ขาย/หน่วย"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รวมราคาขาย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "ส่วนลด %"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 65
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "ส่วนลด/บาท"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 70
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "ราคาขายสุทธิ"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader17.Width = 100
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "รหัสแพ็คเกจ"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 0
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "แต้ม (Point)"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 0
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "รวมแต้ม (Point)"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 0
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "ต้นทุน/หน่วย"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader27.Width = 0
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "รวมต้นทุน"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Prd_Status"
        Me.ColumnHeader9.Width = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Open_Lis1, Me.ToolStrip_Close_Lis1, Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(315, 118)
        '
        'ToolStrip_Open_Lis1
        '
        Me.ToolStrip_Open_Lis1.Image = CType(resources.GetObject("ToolStrip_Open_Lis1.Image"), System.Drawing.Image)
        Me.ToolStrip_Open_Lis1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Open_Lis1.Name = "ToolStrip_Open_Lis1"
        Me.ToolStrip_Open_Lis1.Size = New System.Drawing.Size(314, 38)
        Me.ToolStrip_Open_Lis1.Text = "Open Corlum - เปิด ขยายคอลัม"
        '
        'ToolStrip_Close_Lis1
        '
        Me.ToolStrip_Close_Lis1.Image = CType(resources.GetObject("ToolStrip_Close_Lis1.Image"), System.Drawing.Image)
        Me.ToolStrip_Close_Lis1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Close_Lis1.Name = "ToolStrip_Close_Lis1"
        Me.ToolStrip_Close_Lis1.Size = New System.Drawing.Size(314, 38)
        Me.ToolStrip_Close_Lis1.Text = "Close Corlum - ปิด ขยายคอลัม"
        '
        'PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem
        '
        Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Image = CType(resources.GetObject("PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Name = "PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem"
        Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Size = New System.Drawing.Size(314, 38)
        Me.PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Text = "Print Serail Number พิมพ์เอกสารประกอบซีเรียล"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage5.ImageOptions.Image = CType(resources.GetObject("XtraTabPage5.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1128, 217)
        Me.XtraTabPage5.Text = " รายการแพ็คเกจ ชุดสินค้า"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.ListView2)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(1128, 217)
        Me.GroupControl8.TabIndex = 32
        Me.GroupControl8.Text = "รายการแพ็คเกจ ชุดสินค้า"
        '
        'ListView2
        '
        Me.ListView2.AllowDrop = True
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader67, Me.ColumnHeader68})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 23)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1124, 192)
        Me.ListView2.TabIndex = 8
        Me.ListView2.Tag = ""
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "*"
        Me.ColumnHeader18.Width = 30
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "รหัส แพ็คเกจ"
        Me.ColumnHeader19.Width = 130
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "ชื่อรายการ แพ็คเกจ"
        Me.ColumnHeader20.Width = 200
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "จำนวนชุด"
        Me.ColumnHeader64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader64.Width = 80
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "รวมจำนวนสินค้า"
        Me.ColumnHeader65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader65.Width = 100
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "รวมราคาสินค้า"
        Me.ColumnHeader66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader66.Width = 100
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "ส่วนลด"
        Me.ColumnHeader67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader67.Width = 80
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "รวมราคาสุทธิ"
        Me.ColumnHeader68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader68.Width = 95
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ListView5_SN)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1128, 217)
        Me.XtraTabPage1.Text = " หมายเลข SerialNumber"
        '
        'ListView5_SN
        '
        Me.ListView5_SN.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView5_SN.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader51, Me.ColumnHeader12})
        Me.ListView5_SN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView5_SN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView5_SN.FullRowSelect = True
        Me.ListView5_SN.GridLines = True
        Me.ListView5_SN.HideSelection = False
        Me.ListView5_SN.HoverSelection = True
        Me.ListView5_SN.Location = New System.Drawing.Point(0, 0)
        Me.ListView5_SN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView5_SN.Name = "ListView5_SN"
        Me.ListView5_SN.Size = New System.Drawing.Size(1128, 217)
        Me.ListView5_SN.TabIndex = 2
        Me.ListView5_SN.UseCompatibleStateImageBehavior = False
        Me.ListView5_SN.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "*"
        Me.ColumnHeader10.Width = 30
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "หมายเลขสินค้า"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 140
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "     ชื่อ สินค้า"
        Me.ColumnHeader51.Width = 200
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "หมายเลข Serieal"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 240
        '
        'Lbl_Bil_Head2
        '
        Me.Lbl_Bil_Head2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Bil_Head2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Bil_Head2.Appearance.Options.UseFont = True
        Me.Lbl_Bil_Head2.Location = New System.Drawing.Point(884, 43)
        Me.Lbl_Bil_Head2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Bil_Head2.Name = "Lbl_Bil_Head2"
        Me.Lbl_Bil_Head2.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_Bil_Head2.TabIndex = 62
        Me.Lbl_Bil_Head2.Text = "RECEIPET"
        '
        'Btn_Preview
        '
        Me.Btn_Preview.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Preview.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Preview.Appearance.Options.UseFont = True
        Me.Btn_Preview.Appearance.Options.UseForeColor = True
        Me.Btn_Preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Preview.ImageOptions.Image = CType(resources.GetObject("Btn_Preview.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Preview.Location = New System.Drawing.Point(517, 649)
        Me.Btn_Preview.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Preview.Name = "Btn_Preview"
        Me.Btn_Preview.Size = New System.Drawing.Size(290, 39)
        Me.Btn_Preview.TabIndex = 68
        Me.Btn_Preview.Text = "Preview แสดงตัวอย่าง"
        Me.Btn_Preview.Visible = False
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
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.Lbl_shp_Address2)
        Me.GroupControl1.Controls.Add(Me.Lbl_TaxID)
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
        Me.GroupControl1.Location = New System.Drawing.Point(13, 11)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(731, 94)
        Me.GroupControl1.TabIndex = 56
        Me.GroupControl1.Text = "ข้อมูลหน้าร้าน"
        '
        'Lbl_shp_Address2
        '
        Me.Lbl_shp_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Address2.Appearance.Options.UseFont = True
        Me.Lbl_shp_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Address2.Location = New System.Drawing.Point(620, 50)
        Me.Lbl_shp_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_shp_Address2.Name = "Lbl_shp_Address2"
        Me.Lbl_shp_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Address2.TabIndex = 64
        Me.Lbl_shp_Address2.Text = "xxx"
        '
        'Lbl_TaxID
        '
        Me.Lbl_TaxID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TaxID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_TaxID.Appearance.Options.UseFont = True
        Me.Lbl_TaxID.Appearance.Options.UseForeColor = True
        Me.Lbl_TaxID.Location = New System.Drawing.Point(120, 72)
        Me.Lbl_TaxID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_TaxID.Name = "Lbl_TaxID"
        Me.Lbl_TaxID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_TaxID.TabIndex = 63
        Me.Lbl_TaxID.Text = "xxx"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(25, 72)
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
        Me.Lbl_shp_Email.Location = New System.Drawing.Point(652, 30)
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
        Me.Lbl_shp_Phone.Location = New System.Drawing.Point(393, 30)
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
        Me.Lbl_shp_Address.Location = New System.Drawing.Point(393, 50)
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
        Me.Lbl_shp_Name.Location = New System.Drawing.Point(120, 50)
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
        Me.LabelControl14.Location = New System.Drawing.Point(603, 30)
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
        Me.LabelControl15.Location = New System.Drawing.Point(330, 30)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl15.TabIndex = 54
        Me.LabelControl15.Text = "เบอร์โทร"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(310, 50)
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
        Me.LabelControl17.Location = New System.Drawing.Point(70, 50)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl17.TabIndex = 52
        Me.LabelControl17.Text = "ชื่อร้าน"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.GroupControl6.Controls.Add(Me.DataGridView1)
        Me.GroupControl6.Location = New System.Drawing.Point(12, 113)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(732, 98)
        Me.GroupControl6.TabIndex = 55
        Me.GroupControl6.Text = "ข้อมูลลูกค้า"
        '
        'Lbl_Cus_Tax_ID
        '
        Me.Lbl_Cus_Tax_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Tax_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Tax_ID.Appearance.Options.UseFont = True
        Me.Lbl_Cus_Tax_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_Tax_ID.Location = New System.Drawing.Point(652, 72)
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
        Me.LabelControl20.Location = New System.Drawing.Point(551, 72)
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
        Me.Lbl_Cus_Address2.Location = New System.Drawing.Point(339, 72)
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
        Me.Lbl_Cus_Email.Location = New System.Drawing.Point(373, 48)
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
        Me.Lbl_Cus_Phone.Location = New System.Drawing.Point(373, 27)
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
        Me.Lbl_Cus_Address.Location = New System.Drawing.Point(118, 72)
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
        Me.Lbl_Cus_Name.Location = New System.Drawing.Point(120, 51)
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
        Me.LabelControl11.Location = New System.Drawing.Point(322, 48)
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
        Me.LabelControl10.Location = New System.Drawing.Point(311, 27)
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
        Me.LabelControl9.Location = New System.Drawing.Point(67, 72)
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
        Me.LabelControl8.Location = New System.Drawing.Point(46, 51)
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
        Me.LabelControl5.Location = New System.Drawing.Point(40, 27)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl5.TabIndex = 45
        Me.LabelControl5.Text = "รหัสลูกค้า"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(551, 30)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(79, 25)
        Me.DataGridView1.TabIndex = 77
        Me.DataGridView1.Visible = False
        '
        'txt_SA_ID
        '
        Me.txt_SA_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_SA_ID.Enabled = False
        Me.txt_SA_ID.Location = New System.Drawing.Point(899, 70)
        Me.txt_SA_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_SA_ID.Name = "txt_SA_ID"
        Me.txt_SA_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_SA_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_SA_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_SA_ID.Size = New System.Drawing.Size(251, 24)
        Me.txt_SA_ID.TabIndex = 74
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(809, 103)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl1.TabIndex = 72
        Me.LabelControl1.Text = "วันที่ขาย Date :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(829, 73)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl2.TabIndex = 73
        Me.LabelControl2.Text = "เลขที่ขาย  :"
        '
        'Btn_Confirm
        '
        Me.Btn_Confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Confirm.Appearance.Options.UseFont = True
        Me.Btn_Confirm.Appearance.Options.UseForeColor = True
        Me.Btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Confirm.ImageOptions.Image = CType(resources.GetObject("Btn_Confirm.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Confirm.Location = New System.Drawing.Point(516, 648)
        Me.Btn_Confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Confirm.Name = "Btn_Confirm"
        Me.Btn_Confirm.Size = New System.Drawing.Size(290, 41)
        Me.Btn_Confirm.TabIndex = 87
        Me.Btn_Confirm.Text = "RECEIPET ออกใบเสร็จรับเงิน"
        Me.Btn_Confirm.Visible = False
        '
        'DateTimePicker1_Sale
        '
        Me.DateTimePicker1_Sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1_Sale.CustomFormat = "yyyy-mm-dd"
        Me.DateTimePicker1_Sale.Enabled = False
        Me.DateTimePicker1_Sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Sale.Location = New System.Drawing.Point(899, 98)
        Me.DateTimePicker1_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1_Sale.Name = "DateTimePicker1_Sale"
        Me.DateTimePicker1_Sale.Size = New System.Drawing.Size(189, 23)
        Me.DateTimePicker1_Sale.TabIndex = 88
        '
        'Btn_Return_Bill
        '
        Me.Btn_Return_Bill.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Return_Bill.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Return_Bill.Appearance.Options.UseFont = True
        Me.Btn_Return_Bill.Appearance.Options.UseForeColor = True
        Me.Btn_Return_Bill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Return_Bill.ImageOptions.Image = CType(resources.GetObject("Btn_Return_Bill.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Return_Bill.Location = New System.Drawing.Point(516, 648)
        Me.Btn_Return_Bill.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Return_Bill.Name = "Btn_Return_Bill"
        Me.Btn_Return_Bill.Size = New System.Drawing.Size(293, 41)
        Me.Btn_Return_Bill.TabIndex = 89
        Me.Btn_Return_Bill.Text = "Return คืนสถานะ NEW"
        Me.Btn_Return_Bill.Visible = False
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Price.Location = New System.Drawing.Point(1023, 500)
        Me.Txt_Total_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Price.Multiline = True
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(123, 24)
        Me.Txt_Total_Price.TabIndex = 97
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(941, 504)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl22.TabIndex = 96
        Me.LabelControl22.Text = "รวมราคาสินค้า"
        '
        'Txt_Total_Sale_Vat
        '
        Me.Txt_Total_Sale_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Sale_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Sale_Vat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Sale_Vat.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Total_Sale_Vat.Location = New System.Drawing.Point(1023, 616)
        Me.Txt_Total_Sale_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Sale_Vat.Multiline = True
        Me.Txt_Total_Sale_Vat.Name = "Txt_Total_Sale_Vat"
        Me.Txt_Total_Sale_Vat.ReadOnly = True
        Me.Txt_Total_Sale_Vat.Size = New System.Drawing.Size(123, 24)
        Me.Txt_Total_Sale_Vat.TabIndex = 101
        Me.Txt_Total_Sale_Vat.Text = "0.00"
        Me.Txt_Total_Sale_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(915, 588)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl23.TabIndex = 98
        Me.LabelControl23.Text = "ภาษีมูลค่าเพิ่ม 7 %"
        '
        'Txt_Total_DiscountNex
        '
        Me.Txt_Total_DiscountNex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_DiscountNex.BackColor = System.Drawing.Color.White
        Me.Txt_Total_DiscountNex.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_DiscountNex.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_DiscountNex.Location = New System.Drawing.Point(1023, 528)
        Me.Txt_Total_DiscountNex.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_DiscountNex.Multiline = True
        Me.Txt_Total_DiscountNex.Name = "Txt_Total_DiscountNex"
        Me.Txt_Total_DiscountNex.ReadOnly = True
        Me.Txt_Total_DiscountNex.Size = New System.Drawing.Size(123, 24)
        Me.Txt_Total_DiscountNex.TabIndex = 95
        Me.Txt_Total_DiscountNex.Text = "0.00"
        Me.Txt_Total_DiscountNex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat.Location = New System.Drawing.Point(1023, 585)
        Me.Txt_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Vat.Multiline = True
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(123, 24)
        Me.Txt_Vat.TabIndex = 99
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(762, 503)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl6.TabIndex = 90
        Me.LabelControl6.Text = "รวมจำนวน"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(888, 560)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl7.TabIndex = 92
        Me.LabelControl7.Text = "มูลค่าก่อนภาษีมูลค่าเพิ่ม"
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(892, 533)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl19.TabIndex = 94
        Me.LabelControl19.Text = "รวมส่วนลดทั้งหมด/บาท"
        '
        'txt_Total_Qty
        '
        Me.txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Qty.Location = New System.Drawing.Point(837, 501)
        Me.txt_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Qty.Multiline = True
        Me.txt_Total_Qty.Name = "txt_Total_Qty"
        Me.txt_Total_Qty.ReadOnly = True
        Me.txt_Total_Qty.Size = New System.Drawing.Size(76, 24)
        Me.txt_Total_Qty.TabIndex = 91
        Me.txt_Total_Qty.Text = "0"
        Me.txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(896, 619)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(121, 16)
        Me.LabelControl26.TabIndex = 100
        Me.LabelControl26.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        '
        'txt_Total_SaleNex_Ex_Vat
        '
        Me.txt_Total_SaleNex_Ex_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_SaleNex_Ex_Vat.BackColor = System.Drawing.Color.White
        Me.txt_Total_SaleNex_Ex_Vat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_SaleNex_Ex_Vat.Location = New System.Drawing.Point(1023, 557)
        Me.txt_Total_SaleNex_Ex_Vat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_SaleNex_Ex_Vat.Multiline = True
        Me.txt_Total_SaleNex_Ex_Vat.Name = "txt_Total_SaleNex_Ex_Vat"
        Me.txt_Total_SaleNex_Ex_Vat.ReadOnly = True
        Me.txt_Total_SaleNex_Ex_Vat.Size = New System.Drawing.Size(123, 24)
        Me.txt_Total_SaleNex_Ex_Vat.TabIndex = 93
        Me.txt_Total_SaleNex_Ex_Vat.Text = "0.00"
        Me.txt_Total_SaleNex_Ex_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_E_point
        '
        Me.Lbl_E_point.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_E_point.Appearance.Options.UseFont = True
        Me.Lbl_E_point.Location = New System.Drawing.Point(87, 583)
        Me.Lbl_E_point.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_E_point.Name = "Lbl_E_point"
        Me.Lbl_E_point.Size = New System.Drawing.Size(8, 16)
        Me.Lbl_E_point.TabIndex = 104
        Me.Lbl_E_point.Text = "0"
        '
        'Lbl_แต้ม
        '
        Me.Lbl_แต้ม.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_แต้ม.Appearance.Options.UseFont = True
        Me.Lbl_แต้ม.Location = New System.Drawing.Point(146, 583)
        Me.Lbl_แต้ม.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_แต้ม.Name = "Lbl_แต้ม"
        Me.Lbl_แต้ม.Size = New System.Drawing.Size(24, 16)
        Me.Lbl_แต้ม.TabIndex = 103
        Me.Lbl_แต้ม.Text = "แต้ม"
        '
        'Lbl_รวมแต้ม
        '
        Me.Lbl_รวมแต้ม.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_รวมแต้ม.Appearance.Options.UseFont = True
        Me.Lbl_รวมแต้ม.Location = New System.Drawing.Point(15, 581)
        Me.Lbl_รวมแต้ม.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_รวมแต้ม.Name = "Lbl_รวมแต้ม"
        Me.Lbl_รวมแต้ม.Size = New System.Drawing.Size(53, 16)
        Me.Lbl_รวมแต้ม.TabIndex = 102
        Me.Lbl_รวมแต้ม.Text = "ได้รับแต้ม"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(834, 156)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl3.TabIndex = 105
        Me.LabelControl3.Text = "แคชเชียร์ :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(811, 183)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl4.TabIndex = 106
        Me.LabelControl4.Text = "เลข/ชื่อเครื่อง :"
        '
        'Txt_Cascear
        '
        Me.Txt_Cascear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cascear.Enabled = False
        Me.Txt_Cascear.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cascear.Location = New System.Drawing.Point(899, 153)
        Me.Txt_Cascear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cascear.Name = "Txt_Cascear"
        Me.Txt_Cascear.Size = New System.Drawing.Size(247, 23)
        Me.Txt_Cascear.TabIndex = 107
        '
        'Txt_PC_name
        '
        Me.Txt_PC_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_PC_name.Enabled = False
        Me.Txt_PC_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PC_name.Location = New System.Drawing.Point(899, 180)
        Me.Txt_PC_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_PC_name.Name = "Txt_PC_name"
        Me.Txt_PC_name.Size = New System.Drawing.Size(247, 23)
        Me.Txt_PC_name.TabIndex = 108
        '
        'Lbl_Money
        '
        Me.Lbl_Money.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Money.Appearance.Options.UseFont = True
        Me.Lbl_Money.Location = New System.Drawing.Point(86, 500)
        Me.Lbl_Money.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Money.Name = "Lbl_Money"
        Me.Lbl_Money.Size = New System.Drawing.Size(8, 16)
        Me.Lbl_Money.TabIndex = 111
        Me.Lbl_Money.Text = "0"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(38, 500)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl24.TabIndex = 109
        Me.LabelControl24.Text = "เงินสด"
        '
        'Lbl_Money_Credid
        '
        Me.Lbl_Money_Credid.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Money_Credid.Appearance.Options.UseFont = True
        Me.Lbl_Money_Credid.Location = New System.Drawing.Point(86, 527)
        Me.Lbl_Money_Credid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Money_Credid.Name = "Lbl_Money_Credid"
        Me.Lbl_Money_Credid.Size = New System.Drawing.Size(8, 16)
        Me.Lbl_Money_Credid.TabIndex = 113
        Me.Lbl_Money_Credid.Text = "0"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(13, 527)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl25.TabIndex = 112
        Me.LabelControl25.Text = "บัตรเครดิต"
        '
        'Lbl_Money_Chang
        '
        Me.Lbl_Money_Chang.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Money_Chang.Appearance.Options.UseFont = True
        Me.Lbl_Money_Chang.Location = New System.Drawing.Point(86, 554)
        Me.Lbl_Money_Chang.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Money_Chang.Name = "Lbl_Money_Chang"
        Me.Lbl_Money_Chang.Size = New System.Drawing.Size(8, 16)
        Me.Lbl_Money_Chang.TabIndex = 115
        Me.Lbl_Money_Chang.Text = "0"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(29, 554)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl28.TabIndex = 114
        Me.LabelControl28.Text = "เงินทอน"
        '
        'Lbl_U_point
        '
        Me.Lbl_U_point.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_U_point.Appearance.Options.UseFont = True
        Me.Lbl_U_point.Location = New System.Drawing.Point(87, 612)
        Me.Lbl_U_point.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_U_point.Name = "Lbl_U_point"
        Me.Lbl_U_point.Size = New System.Drawing.Size(8, 16)
        Me.Lbl_U_point.TabIndex = 118
        Me.Lbl_U_point.Text = "0"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(146, 612)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(24, 16)
        Me.LabelControl21.TabIndex = 117
        Me.LabelControl21.Text = "แต้ม"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(15, 611)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl27.TabIndex = 116
        Me.LabelControl27.Text = "ใช้แต้มไป"
        '
        'DateTimePicker2_Receipet
        '
        Me.DateTimePicker2_Receipet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2_Receipet.CustomFormat = "yyyy-mm-dd"
        Me.DateTimePicker2_Receipet.Enabled = False
        Me.DateTimePicker2_Receipet.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_Receipet.Location = New System.Drawing.Point(899, 127)
        Me.DateTimePicker2_Receipet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2_Receipet.Name = "DateTimePicker2_Receipet"
        Me.DateTimePicker2_Receipet.Size = New System.Drawing.Size(247, 23)
        Me.DateTimePicker2_Receipet.TabIndex = 120
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(829, 132)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl12.TabIndex = 119
        Me.LabelControl12.Text = "วันที่รับเงิน :"
        '
        'Combo_BK_Detail
        '
        Me.Combo_BK_Detail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_BK_Detail.FormattingEnabled = True
        Me.Combo_BK_Detail.Items.AddRange(New Object() {"รายได้จากการขายสินค้าและบริการ", "งานบริการอื่นๆ"})
        Me.Combo_BK_Detail.Location = New System.Drawing.Point(131, 643)
        Me.Combo_BK_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_BK_Detail.Name = "Combo_BK_Detail"
        Me.Combo_BK_Detail.Size = New System.Drawing.Size(304, 24)
        Me.Combo_BK_Detail.TabIndex = 122
        Me.Combo_BK_Detail.Text = "รายได้จากการขายสินค้าและบริการ"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseForeColor = True
        Me.LabelControl61.Location = New System.Drawing.Point(17, 646)
        Me.LabelControl61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl61.TabIndex = 121
        Me.LabelControl61.Text = "รายรับของบัญชี"
        '
        'Group_Recive_Monney
        '
        Me.Group_Recive_Monney.Controls.Add(Me.LabelControl31)
        Me.Group_Recive_Monney.Controls.Add(Me.Txt_Credit_Monney)
        Me.Group_Recive_Monney.Controls.Add(Me.Txt_Cas_Monney)
        Me.Group_Recive_Monney.Controls.Add(Me.Combo_Credit_Card)
        Me.Group_Recive_Monney.Controls.Add(Me.Lbl_Credit_Card)
        Me.Group_Recive_Monney.Controls.Add(Me.LabelControl29)
        Me.Group_Recive_Monney.Location = New System.Drawing.Point(202, 502)
        Me.Group_Recive_Monney.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Group_Recive_Monney.Name = "Group_Recive_Monney"
        Me.Group_Recive_Monney.Size = New System.Drawing.Size(528, 126)
        Me.Group_Recive_Monney.TabIndex = 123
        Me.Group_Recive_Monney.Text = "เลือกการชำระเป็นเงิน"
        Me.Group_Recive_Monney.Visible = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(117, 74)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl31.TabIndex = 115
        Me.LabelControl31.Text = "รับเงินเครดิต"
        '
        'Txt_Credit_Monney
        '
        Me.Txt_Credit_Monney.BackColor = System.Drawing.Color.Black
        Me.Txt_Credit_Monney.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Credit_Monney.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_Credit_Monney.Location = New System.Drawing.Point(55, 28)
        Me.Txt_Credit_Monney.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Credit_Monney.Multiline = True
        Me.Txt_Credit_Monney.Name = "Txt_Credit_Monney"
        Me.Txt_Credit_Monney.Size = New System.Drawing.Size(214, 42)
        Me.Txt_Credit_Monney.TabIndex = 114
        Me.Txt_Credit_Monney.Text = "0.00"
        Me.Txt_Credit_Monney.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Cas_Monney
        '
        Me.Txt_Cas_Monney.BackColor = System.Drawing.Color.Black
        Me.Txt_Cas_Monney.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cas_Monney.ForeColor = System.Drawing.Color.White
        Me.Txt_Cas_Monney.Location = New System.Drawing.Point(294, 28)
        Me.Txt_Cas_Monney.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cas_Monney.Multiline = True
        Me.Txt_Cas_Monney.Name = "Txt_Cas_Monney"
        Me.Txt_Cas_Monney.Size = New System.Drawing.Size(214, 42)
        Me.Txt_Cas_Monney.TabIndex = 113
        Me.Txt_Cas_Monney.Text = "0.00"
        Me.Txt_Cas_Monney.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo_Credit_Card
        '
        Me.Combo_Credit_Card.Enabled = False
        Me.Combo_Credit_Card.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Credit_Card.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Credit_Card.FormattingEnabled = True
        Me.Combo_Credit_Card.Location = New System.Drawing.Point(137, 100)
        Me.Combo_Credit_Card.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Credit_Card.Name = "Combo_Credit_Card"
        Me.Combo_Credit_Card.Size = New System.Drawing.Size(371, 22)
        Me.Combo_Credit_Card.TabIndex = 112
        '
        'Lbl_Credit_Card
        '
        Me.Lbl_Credit_Card.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Credit_Card.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Credit_Card.Appearance.Options.UseFont = True
        Me.Lbl_Credit_Card.Appearance.Options.UseForeColor = True
        Me.Lbl_Credit_Card.Enabled = False
        Me.Lbl_Credit_Card.Location = New System.Drawing.Point(39, 103)
        Me.Lbl_Credit_Card.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Credit_Card.Name = "Lbl_Credit_Card"
        Me.Lbl_Credit_Card.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_Credit_Card.TabIndex = 111
        Me.Lbl_Credit_Card.Text = "ชื่อบัตรเครดิต"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(363, 73)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl29.TabIndex = 110
        Me.LabelControl29.Text = "รับเงินสด"
        '
        'Lbl_Time_Date
        '
        Me.Lbl_Time_Date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Time_Date.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Time_Date.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_Time_Date.Appearance.Options.UseFont = True
        Me.Lbl_Time_Date.Appearance.Options.UseForeColor = True
        Me.Lbl_Time_Date.Location = New System.Drawing.Point(1094, 102)
        Me.Lbl_Time_Date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Time_Date.Name = "Lbl_Time_Date"
        Me.Lbl_Time_Date.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Time_Date.TabIndex = 126
        Me.Lbl_Time_Date.Text = "xxx"
        '
        'Chk_Print_Remark_to_Receipe
        '
        Me.Chk_Print_Remark_to_Receipe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Print_Remark_to_Receipe.Location = New System.Drawing.Point(18, 670)
        Me.Chk_Print_Remark_to_Receipe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Print_Remark_to_Receipe.Name = "Chk_Print_Remark_to_Receipe"
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.Options.UseFont = True
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Print_Remark_to_Receipe.Properties.Caption = " (ตีพิมพ์ ) หมายเหตุ :"
        Me.Chk_Print_Remark_to_Receipe.Size = New System.Drawing.Size(152, 21)
        Me.Chk_Print_Remark_to_Receipe.TabIndex = 129
        '
        'Lbl_Remark_Bill
        '
        Me.Lbl_Remark_Bill.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Remark_Bill.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Remark_Bill.Appearance.Options.UseFont = True
        Me.Lbl_Remark_Bill.Appearance.Options.UseForeColor = True
        Me.Lbl_Remark_Bill.Enabled = False
        Me.Lbl_Remark_Bill.Location = New System.Drawing.Point(176, 672)
        Me.Lbl_Remark_Bill.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Remark_Bill.Name = "Lbl_Remark_Bill"
        Me.Lbl_Remark_Bill.Size = New System.Drawing.Size(59, 17)
        Me.Lbl_Remark_Bill.TabIndex = 130
        Me.Lbl_Remark_Bill.Text = " หมายเหตุ"
        '
        'Vat_Type
        '
        Me.Vat_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vat_Type.BackColor = System.Drawing.Color.White
        Me.Vat_Type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat_Type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vat_Type.FormattingEnabled = True
        Me.Vat_Type.Items.AddRange(New Object() {"No vat", "in vat", "Ex vat"})
        Me.Vat_Type.Location = New System.Drawing.Point(795, 585)
        Me.Vat_Type.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vat_Type.Name = "Vat_Type"
        Me.Vat_Type.Size = New System.Drawing.Size(114, 22)
        Me.Vat_Type.TabIndex = 131
        Me.Vat_Type.Text = "in vat"
        '
        'Txt_Bil_Head1
        '
        Me.Txt_Bil_Head1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Bil_Head1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_Head1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_Head1.FormattingEnabled = True
        Me.Txt_Bil_Head1.Items.AddRange(New Object() {"ใบเสร็จรับเงิน", "ใบกำกับภาษี/ใบเสร็จรับเงิน"})
        Me.Txt_Bil_Head1.Location = New System.Drawing.Point(834, 11)
        Me.Txt_Bil_Head1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bil_Head1.Name = "Txt_Bil_Head1"
        Me.Txt_Bil_Head1.Size = New System.Drawing.Size(315, 25)
        Me.Txt_Bil_Head1.TabIndex = 132
        Me.Txt_Bil_Head1.Text = "ใบเสร็จรับเงิน"
        '
        'frm_Sale_Detail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 698)
        Me.Controls.Add(Me.Txt_Bil_Head1)
        Me.Controls.Add(Me.Vat_Type)
        Me.Controls.Add(Me.Lbl_Remark_Bill)
        Me.Controls.Add(Me.Chk_Print_Remark_to_Receipe)
        Me.Controls.Add(Me.Lbl_Time_Date)
        Me.Controls.Add(Me.Group_Recive_Monney)
        Me.Controls.Add(Me.Combo_BK_Detail)
        Me.Controls.Add(Me.LabelControl61)
        Me.Controls.Add(Me.DateTimePicker2_Receipet)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.Lbl_U_point)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.Lbl_Money_Chang)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.Lbl_Money_Credid)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.Lbl_Money)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.Txt_PC_name)
        Me.Controls.Add(Me.Txt_Cascear)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Lbl_E_point)
        Me.Controls.Add(Me.Lbl_แต้ม)
        Me.Controls.Add(Me.Lbl_รวมแต้ม)
        Me.Controls.Add(Me.Txt_Total_Price)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.Txt_Total_Sale_Vat)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.Txt_Total_DiscountNex)
        Me.Controls.Add(Me.Txt_Vat)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txt_Total_Qty)
        Me.Controls.Add(Me.LabelControl26)
        Me.Controls.Add(Me.txt_Total_SaleNex_Ex_Vat)
        Me.Controls.Add(Me.DateTimePicker1_Sale)
        Me.Controls.Add(Me.txt_SA_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Lbl_Bil_Head2)
        Me.Controls.Add(Me.Btn_Preview)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.Btn_Return_Bill)
        Me.Controls.Add(Me.Btn_Confirm)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Sale_Detail.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Sale_Detail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ข้อมูลรายระเอียดบิลขายสินค้า"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SA_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_Recive_Monney, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Recive_Monney.ResumeLayout(False)
        Me.Group_Recive_Monney.PerformLayout()
        CType(Me.Chk_Print_Remark_to_Receipe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
