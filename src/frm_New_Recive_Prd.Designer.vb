Partial Class frm_New_Recive_Prd
    Inherits DevExpress.XtraEditors.XtraForm

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับ Windows Form Designer
    'สามารถปรับเปลี่ยนได้โดยใช้ Windows Form Designer  
    'จะต้องไม่ปรับเปลี่ยนโดยใช้ตัวแก้โค้ด
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Recive_Prd))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ListView_Prd = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Chk_Hist_Prd = New DevExpress.XtraEditors.CheckEdit()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_grp = New System.Windows.Forms.ComboBox()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DataGridView2_SN = New System.Windows.Forms.DataGridView()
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_print_Barcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel_price_cost = New System.Windows.Forms.Panel()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Cos = New System.Windows.Forms.TextBox()
        Me.PanelControl_price_cost = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Total_Cos_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.Txt_Cos_Ex_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.Vat_Type = New System.Windows.Forms.ComboBox()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_RCV_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton6 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.btn_del = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Scan_Barcode = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Ad_Qty1 = New System.Windows.Forms.TextBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckButton7 = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_BK_Detail = New System.Windows.Forms.ComboBox()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_DL_Invoice_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Order_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Recive_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_DL_Name = New System.Windows.Forms.TextBox()
        Me.txt_DL_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Dl_Tax_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Combo_BK_Name = New System.Windows.Forms.ComboBox()
        Me.Txt_BK_Number = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_TaxShop_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Chk_Hist_Prd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Search.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.DataGridView2_SN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.Panel_price_cost.SuspendLayout()
        CType(Me.PanelControl_price_cost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl_price_cost.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txt_Order_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Recive_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.AllowDrop = True
        Me.PanelControl1.AllowTouchScroll = True
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(827, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(529, 733)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.DataGridView1)
        Me.GroupControl5.Controls.Add(Me.ListView_Prd)
        Me.GroupControl5.Controls.Add(Me.ListView2)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(2, 98)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(525, 633)
        Me.GroupControl5.TabIndex = 6
        Me.GroupControl5.Text = "เลือกรายการสินค้า"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(14, 535)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(244, 36)
        Me.DataGridView1.TabIndex = 77
        Me.DataGridView1.Visible = False
        '
        'ListView_Prd
        '
        Me.ListView_Prd.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView_Prd.AllowColumnReorder = True
        Me.ListView_Prd.AllowDrop = True
        Me.ListView_Prd.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader9, Me.ColumnHeader32})
        Me.ListView_Prd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView_Prd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView_Prd.FullRowSelect = True
        Me.ListView_Prd.GridLines = True
        Me.ListView_Prd.HideSelection = False
        Me.ListView_Prd.HoverSelection = True
        Me.ListView_Prd.Location = New System.Drawing.Point(2, 23)
        Me.ListView_Prd.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView_Prd.Name = "ListView_Prd"
        Me.ListView_Prd.Size = New System.Drawing.Size(521, 608)
        Me.ListView_Prd.TabIndex = 7
        Me.ListView_Prd.UseCompatibleStateImageBehavior = False
        Me.ListView_Prd.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "*"
        Me.ColumnHeader10.Width = 30
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "รหัสสินค้า"
        Me.ColumnHeader11.Width = 120
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ชื่อสินค้า"
        Me.ColumnHeader12.Width = 200
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "คงเหลือ"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "หน่วยนับ"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "ต้นทุนเฉลี่ย/หน่วย"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ขาย/หน่วย"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "รายละเอียดตัวสินค้า"
        Me.ColumnHeader32.Width = 300
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.HoverSelection = True
        Me.ListView2.Location = New System.Drawing.Point(2, 23)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(521, 608)
        Me.ListView2.TabIndex = 78
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "*"
        Me.ColumnHeader17.Width = 40
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "วันที่รับ"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "เลขที่รับ"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 160
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "รหัสสินค้า"
        Me.ColumnHeader20.Width = 120
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "ชื่อสินค้า"
        Me.ColumnHeader21.Width = 140
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "หน่วยนับ"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 80
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "จำนวนหน่วยหลัก/รับเข้า"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 160
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "ราคาชื้อ/หน่วย"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "ราคาขาย/หน่วย"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "รวมราคาต้นทุน"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader26.Width = 100
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "รวมราคาขาย"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader27.Width = 100
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "ต้นทุนเฉลี่ย"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "จำนวนภายในหน่วยหลัก/หน่วย"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader29.Width = 160
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "จำนวนหน่วยย่อย/รับเข้า"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 180
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "จำนวนคงเหลือหลังรับเข้า"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 160
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl6)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(525, 96)
        Me.PanelControl4.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(521, 92)
        Me.GroupControl6.TabIndex = 31
        Me.GroupControl6.Text = "ค้นหารายการสินค้า"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.16667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.875!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.32895!))
        Me.TableLayoutPanel1.Controls.Add(Me.Chk_Hist_Prd, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Search, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl12, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_Search, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl21, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Comb_grp, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton3, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(517, 66)
        Me.TableLayoutPanel1.TabIndex = 56
        '
        'Chk_Hist_Prd
        '
        Me.Chk_Hist_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Hist_Prd.Location = New System.Drawing.Point(2, 4)
        Me.Chk_Hist_Prd.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Hist_Prd.Name = "Chk_Hist_Prd"
        Me.Chk_Hist_Prd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Hist_Prd.Properties.Appearance.Options.UseFont = True
        Me.Chk_Hist_Prd.Properties.Caption = "ประวัติรับ"
        Me.Chk_Hist_Prd.Size = New System.Drawing.Size(69, 20)
        Me.Chk_Hist_Prd.TabIndex = 39
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = CType(resources.GetObject("Btn_Search.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Search.Location = New System.Drawing.Point(387, 37)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(64, 25)
        Me.Btn_Search.TabIndex = 55
        Me.Btn_Search.Text = "ค้นหา"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(80, 4)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl12.TabIndex = 42
        Me.LabelControl12.Text = "กลุ่มสินค้า"
        '
        'txt_Search
        '
        Me.txt_Search.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Search.Location = New System.Drawing.Point(146, 37)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Search.Properties.Appearance.Options.UseBackColor = True
        Me.txt_Search.Properties.Appearance.Options.UseFont = True
        Me.txt_Search.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Search.Size = New System.Drawing.Size(237, 24)
        Me.txt_Search.TabIndex = 30
        Me.txt_Search.ToolTip = "ค้นหา  เพิ่มรายการสินค้า"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(80, 37)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl21.TabIndex = 46
        Me.LabelControl21.Text = "ชื่อสินค้า"
        '
        'Comb_grp
        '
        Me.Comb_grp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_grp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_grp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Comb_grp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Comb_grp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_grp.ForeColor = System.Drawing.Color.Black
        Me.Comb_grp.FormattingEnabled = True
        Me.Comb_grp.Location = New System.Drawing.Point(146, 4)
        Me.Comb_grp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Comb_grp.Name = "Comb_grp"
        Me.Comb_grp.Size = New System.Drawing.Size(237, 25)
        Me.Comb_grp.TabIndex = 45
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.ImageOptions.Image = CType(resources.GetObject("CheckButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(387, 4)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(62, 25)
        Me.CheckButton3.TabIndex = 38
        Me.CheckButton3.Text = "Ref.."
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(80, 60)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PanelControl2
        '
        Me.PanelControl2.AllowDrop = True
        Me.PanelControl2.AllowTouchScroll = True
        Me.PanelControl2.Controls.Add(Me.DataGridView2_SN)
        Me.PanelControl2.Controls.Add(Me.ListView1)
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(827, 733)
        Me.PanelControl2.TabIndex = 1
        '
        'DataGridView2_SN
        '
        Me.DataGridView2_SN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2_SN.Location = New System.Drawing.Point(27, 532)
        Me.DataGridView2_SN.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView2_SN.Name = "DataGridView2_SN"
        Me.DataGridView2_SN.Size = New System.Drawing.Size(260, 27)
        Me.DataGridView2_SN.TabIndex = 78
        Me.DataGridView2_SN.Visible = False
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader16})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 289)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(823, 275)
        Me.ListView1.TabIndex = 7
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
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ชื่อสินค้า"
        Me.ColumnHeader3.Width = 190
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "หน่วยนับ"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "จำนวน"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ราคาชื้อ/หน่วย"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ขาย/หน่วย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "รวมราคาทุน"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 140
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "ต้นทุน/หน่วย"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_print_Barcode})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(265, 42)
        '
        'ToolStrip_print_Barcode
        '
        Me.ToolStrip_print_Barcode.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_print_Barcode.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip_print_Barcode.Image = CType(resources.GetObject("ToolStrip_print_Barcode.Image"), System.Drawing.Image)
        Me.ToolStrip_print_Barcode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_print_Barcode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_print_Barcode.Name = "ToolStrip_print_Barcode"
        Me.ToolStrip_print_Barcode.Size = New System.Drawing.Size(264, 38)
        Me.ToolStrip_print_Barcode.Text = "Print Barcode พิมพ์บาร์โค้ดสินค้า"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.Panel_price_cost)
        Me.PanelControl5.Controls.Add(Me.PanelControl_price_cost)
        Me.PanelControl5.Controls.Add(Me.Txt_RCV_Remark)
        Me.PanelControl5.Controls.Add(Me.LabelControl34)
        Me.PanelControl5.Controls.Add(Me.txt_Total_Qty)
        Me.PanelControl5.Controls.Add(Me.LabelControl27)
        Me.PanelControl5.Controls.Add(Me.CheckButton6)
        Me.PanelControl5.Controls.Add(Me.CheckButton4)
        Me.PanelControl5.Controls.Add(Me.btn_del)
        Me.PanelControl5.Controls.Add(Me.btn_Del_All)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(2, 564)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(823, 167)
        Me.PanelControl5.TabIndex = 1
        '
        'Panel_price_cost
        '
        Me.Panel_price_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_price_cost.Controls.Add(Me.LabelControl24)
        Me.Panel_price_cost.Controls.Add(Me.txt_Total_Cos)
        Me.Panel_price_cost.Location = New System.Drawing.Point(559, 6)
        Me.Panel_price_cost.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel_price_cost.Name = "Panel_price_cost"
        Me.Panel_price_cost.Size = New System.Drawing.Size(260, 28)
        Me.Panel_price_cost.TabIndex = 103
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl24.TabIndex = 67
        Me.LabelControl24.Text = "รวมราคาสินค้า :"
        '
        'txt_Total_Cos
        '
        Me.txt_Total_Cos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Cos.Location = New System.Drawing.Point(105, 2)
        Me.txt_Total_Cos.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Total_Cos.Multiline = True
        Me.txt_Total_Cos.Name = "txt_Total_Cos"
        Me.txt_Total_Cos.Size = New System.Drawing.Size(151, 25)
        Me.txt_Total_Cos.TabIndex = 68
        Me.txt_Total_Cos.Text = "0.00"
        Me.txt_Total_Cos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelControl_price_cost
        '
        Me.PanelControl_price_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl_price_cost.Controls.Add(Me.txt_Total_Cos_Vat)
        Me.PanelControl_price_cost.Controls.Add(Me.LabelControl26)
        Me.PanelControl_price_cost.Controls.Add(Me.Txt_Vat)
        Me.PanelControl_price_cost.Controls.Add(Me.Txt_Cos_Ex_Vat)
        Me.PanelControl_price_cost.Controls.Add(Me.LabelControl25)
        Me.PanelControl_price_cost.Controls.Add(Me.LabelControl33)
        Me.PanelControl_price_cost.Controls.Add(Me.Vat_Type)
        Me.PanelControl_price_cost.Controls.Add(Me.Txt_Discount)
        Me.PanelControl_price_cost.Controls.Add(Me.LabelControl13)
        Me.PanelControl_price_cost.Location = New System.Drawing.Point(405, 39)
        Me.PanelControl_price_cost.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl_price_cost.Name = "PanelControl_price_cost"
        Me.PanelControl_price_cost.Size = New System.Drawing.Size(414, 125)
        Me.PanelControl_price_cost.TabIndex = 102
        '
        'txt_Total_Cos_Vat
        '
        Me.txt_Total_Cos_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Cos_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Cos_Vat.ForeColor = System.Drawing.Color.Navy
        Me.txt_Total_Cos_Vat.Location = New System.Drawing.Point(258, 88)
        Me.txt_Total_Cos_Vat.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Total_Cos_Vat.Multiline = True
        Me.txt_Total_Cos_Vat.Name = "txt_Total_Cos_Vat"
        Me.txt_Total_Cos_Vat.Size = New System.Drawing.Size(151, 25)
        Me.txt_Total_Cos_Vat.TabIndex = 72
        Me.txt_Total_Cos_Vat.Text = "0.00"
        Me.txt_Total_Cos_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(173, 94)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl26.TabIndex = 71
        Me.LabelControl26.Text = "รวมราคาสุทธิ :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat.ForeColor = System.Drawing.Color.Red
        Me.Txt_Vat.Location = New System.Drawing.Point(258, 61)
        Me.Txt_Vat.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Vat.Multiline = True
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(151, 25)
        Me.Txt_Vat.TabIndex = 70
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Cos_Ex_Vat
        '
        Me.Txt_Cos_Ex_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cos_Ex_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cos_Ex_Vat.Location = New System.Drawing.Point(258, 34)
        Me.Txt_Cos_Ex_Vat.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Cos_Ex_Vat.Multiline = True
        Me.Txt_Cos_Ex_Vat.Name = "Txt_Cos_Ex_Vat"
        Me.Txt_Cos_Ex_Vat.Size = New System.Drawing.Size(151, 25)
        Me.Txt_Cos_Ex_Vat.TabIndex = 99
        Me.Txt_Cos_Ex_Vat.Text = "0.00"
        Me.Txt_Cos_Ex_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(141, 67)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl25.TabIndex = 69
        Me.LabelControl25.Text = "ภาษีมูลค่าเพิ่ม 7 % :"
        '
        'LabelControl33
        '
        Me.LabelControl33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(173, 40)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl33.TabIndex = 98
        Me.LabelControl33.Text = "รวมราคาสุทธิ :"
        '
        'Vat_Type
        '
        Me.Vat_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vat_Type.BackColor = System.Drawing.Color.White
        Me.Vat_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Vat_Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vat_Type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vat_Type.FormattingEnabled = True
        Me.Vat_Type.Items.AddRange(New Object() {"No vat", "in vat", "Ex vat"})
        Me.Vat_Type.Location = New System.Drawing.Point(45, 65)
        Me.Vat_Type.Margin = New System.Windows.Forms.Padding(2)
        Me.Vat_Type.Name = "Vat_Type"
        Me.Vat_Type.Size = New System.Drawing.Size(89, 21)
        Me.Vat_Type.TabIndex = 95
        '
        'Txt_Discount
        '
        Me.Txt_Discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Discount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Discount.ForeColor = System.Drawing.Color.Red
        Me.Txt_Discount.Location = New System.Drawing.Point(258, 7)
        Me.Txt_Discount.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Discount.Multiline = True
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.Size = New System.Drawing.Size(151, 25)
        Me.Txt_Discount.TabIndex = 97
        Me.Txt_Discount.Text = "0.00"
        Me.Txt_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(205, 13)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl13.TabIndex = 96
        Me.LabelControl13.Text = "ส่วนลด :"
        '
        'Txt_RCV_Remark
        '
        Me.Txt_RCV_Remark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_RCV_Remark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RCV_Remark.Location = New System.Drawing.Point(63, 46)
        Me.Txt_RCV_Remark.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_RCV_Remark.Name = "Txt_RCV_Remark"
        Me.Txt_RCV_Remark.Size = New System.Drawing.Size(276, 23)
        Me.Txt_RCV_Remark.TabIndex = 101
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(9, 48)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl34.TabIndex = 100
        Me.LabelControl34.Text = "หมายเหตุ"
        '
        'txt_Total_Qty
        '
        Me.txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Qty.Location = New System.Drawing.Point(455, 8)
        Me.txt_Total_Qty.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Total_Qty.Multiline = True
        Me.txt_Total_Qty.Name = "txt_Total_Qty"
        Me.txt_Total_Qty.ReadOnly = True
        Me.txt_Total_Qty.Size = New System.Drawing.Size(97, 25)
        Me.txt_Total_Qty.TabIndex = 66
        Me.txt_Total_Qty.Text = "0.00"
        Me.txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(409, 13)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl27.TabIndex = 65
        Me.LabelControl27.Text = "จำนวน"
        '
        'CheckButton6
        '
        Me.CheckButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton6.Appearance.Options.UseFont = True
        Me.CheckButton6.Appearance.Options.UseForeColor = True
        Me.CheckButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton6.ImageOptions.Image = CType(resources.GetObject("CheckButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton6.Location = New System.Drawing.Point(190, 106)
        Me.CheckButton6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton6.Name = "CheckButton6"
        Me.CheckButton6.Size = New System.Drawing.Size(150, 50)
        Me.CheckButton6.TabIndex = 49
        Me.CheckButton6.Text = "รับเข้าจำนวน"
        '
        'CheckButton4
        '
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton4.ImageOptions.Image = CType(resources.GetObject("CheckButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton4.Location = New System.Drawing.Point(209, 7)
        Me.CheckButton4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(100, 22)
        Me.CheckButton4.TabIndex = 48
        Me.CheckButton4.Text = "Preview"
        Me.CheckButton4.Visible = False
        '
        'btn_del
        '
        Me.btn_del.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_del.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_del.Appearance.Options.UseFont = True
        Me.btn_del.Appearance.Options.UseForeColor = True
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.ImageOptions.Image = CType(resources.GetObject("btn_del.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_del.Location = New System.Drawing.Point(110, 7)
        Me.btn_del.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(79, 22)
        Me.btn_del.TabIndex = 1
        Me.btn_del.Text = "Delete"
        '
        'btn_Del_All
        '
        Me.btn_Del_All.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_All.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_All.Appearance.Options.UseFont = True
        Me.btn_Del_All.Appearance.Options.UseForeColor = True
        Me.btn_Del_All.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_All.ImageOptions.Image = CType(resources.GetObject("btn_Del_All.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Del_All.Location = New System.Drawing.Point(5, 7)
        Me.btn_Del_All.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(86, 22)
        Me.btn_Del_All.TabIndex = 0
        Me.btn_Del_All.Text = "Delete ALL"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(823, 287)
        Me.PanelControl3.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl30)
        Me.GroupControl4.Controls.Add(Me.LabelControl29)
        Me.GroupControl4.Controls.Add(Me.txt_Scan_Barcode)
        Me.GroupControl4.Controls.Add(Me.PictureBox1)
        Me.GroupControl4.Controls.Add(Me.LabelControl7)
        Me.GroupControl4.Controls.Add(Me.LabelControl6)
        Me.GroupControl4.Controls.Add(Me.txt_Ad_Qty1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 189)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(819, 70)
        Me.GroupControl4.TabIndex = 31
        Me.GroupControl4.Text = "เพิ่มรายการสินค้า"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(40, 49)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl30.TabIndex = 77
        Me.LabelControl30.Text = "*"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(12, 46)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl29.TabIndex = 76
        Me.LabelControl29.Text = "F2 ,"
        '
        'txt_Scan_Barcode
        '
        Me.txt_Scan_Barcode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Scan_Barcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Scan_Barcode.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Scan_Barcode.Location = New System.Drawing.Point(231, 33)
        Me.txt_Scan_Barcode.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Scan_Barcode.Name = "txt_Scan_Barcode"
        Me.txt_Scan_Barcode.Size = New System.Drawing.Size(574, 26)
        Me.txt_Scan_Barcode.TabIndex = 38
        Me.txt_Scan_Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(188, 26)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(126, 37)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl7.TabIndex = 35
        Me.LabelControl7.Text = "Barcode"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 27)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl6.TabIndex = 33
        Me.LabelControl6.Text = "จำนวน"
        '
        'txt_Ad_Qty1
        '
        Me.txt_Ad_Qty1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Ad_Qty1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ad_Qty1.Location = New System.Drawing.Point(58, 33)
        Me.txt_Ad_Qty1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Ad_Qty1.Name = "txt_Ad_Qty1"
        Me.txt_Ad_Qty1.Size = New System.Drawing.Size(53, 23)
        Me.txt_Ad_Qty1.TabIndex = 29
        Me.txt_Ad_Qty1.Text = "1"
        Me.txt_Ad_Qty1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 2)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(819, 187)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.LightGray
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(811, 154)
        Me.XtraTabPage1.Text = " ข้อมูลทั่วไป  "
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CheckButton7)
        Me.GroupControl2.Controls.Add(Me.Txt_Remark)
        Me.GroupControl2.Controls.Add(Me.LabelControl31)
        Me.GroupControl2.Controls.Add(Me.Combo_BK_Detail)
        Me.GroupControl2.Controls.Add(Me.LabelControl28)
        Me.GroupControl2.Controls.Add(Me.Txt_DL_Invoice_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.txt_Order_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.txt_Recive_ID)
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
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(811, 154)
        Me.GroupControl2.TabIndex = 38
        '
        'CheckButton7
        '
        Me.CheckButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton7.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckButton7.Appearance.Options.UseFont = True
        Me.CheckButton7.Appearance.Options.UseForeColor = True
        Me.CheckButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton7.ImageOptions.Image = CType(resources.GetObject("CheckButton7.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton7.Location = New System.Drawing.Point(710, 30)
        Me.CheckButton7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton7.Name = "CheckButton7"
        Me.CheckButton7.Size = New System.Drawing.Size(29, 25)
        Me.CheckButton7.TabIndex = 51
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(503, 119)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(298, 25)
        Me.Txt_Remark.TabIndex = 50
        Me.Txt_Remark.Text = "-"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(400, 123)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl31.TabIndex = 49
        Me.LabelControl31.Text = "หมายเหตุลงบัญชี"
        '
        'Combo_BK_Detail
        '
        Me.Combo_BK_Detail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_BK_Detail.FormattingEnabled = True
        Me.Combo_BK_Detail.Items.AddRange(New Object() {"ต้นทุนรับเข้าจำนวนสินค้า", "ต้นทุนค่าแรงหรือค่าบริการอื่น"})
        Me.Combo_BK_Detail.Location = New System.Drawing.Point(139, 120)
        Me.Combo_BK_Detail.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_BK_Detail.Name = "Combo_BK_Detail"
        Me.Combo_BK_Detail.Size = New System.Drawing.Size(241, 24)
        Me.Combo_BK_Detail.TabIndex = 48
        Me.Combo_BK_Detail.Text = "ต้นทุนรับเข้าจำนวนสินค้า"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(51, 123)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl28.TabIndex = 47
        Me.LabelControl28.Text = "ข้อมูลการจ่าย"
        '
        'Txt_DL_Invoice_ID
        '
        Me.Txt_DL_Invoice_ID.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DL_Invoice_ID.Location = New System.Drawing.Point(504, 90)
        Me.Txt_DL_Invoice_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_DL_Invoice_ID.Name = "Txt_DL_Invoice_ID"
        Me.Txt_DL_Invoice_ID.Size = New System.Drawing.Size(298, 25)
        Me.Txt_DL_Invoice_ID.TabIndex = 46
        Me.Txt_DL_Invoice_ID.Text = "-"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(428, 95)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl19.TabIndex = 45
        Me.LabelControl19.Text = "อ้างอิงเลขที่"
        '
        'txt_Order_ID
        '
        Me.txt_Order_ID.EditValue = "-"
        Me.txt_Order_ID.Location = New System.Drawing.Point(139, 92)
        Me.txt_Order_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Order_ID.Name = "txt_Order_ID"
        Me.txt_Order_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Order_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Order_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Order_ID.Size = New System.Drawing.Size(240, 24)
        Me.txt_Order_ID.TabIndex = 44
        Me.txt_Order_ID.ToolTip = "รับสินค้าจากใบสั่งซื้อ"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(19, 96)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl20.TabIndex = 43
        Me.LabelControl20.Text = "อ้างอิงเลขที่ใบสั่งซื้อ"
        '
        'txt_Recive_ID
        '
        Me.txt_Recive_ID.Location = New System.Drawing.Point(139, 64)
        Me.txt_Recive_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Recive_ID.Name = "txt_Recive_ID"
        Me.txt_Recive_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Recive_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Recive_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Recive_ID.Size = New System.Drawing.Size(240, 24)
        Me.txt_Recive_ID.TabIndex = 37
        Me.txt_Recive_ID.ToolTip = "สร้างหมายเลขใบรับสินค้า"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(748, 32)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(55, 23)
        Me.CheckButton1.TabIndex = 32
        Me.CheckButton1.Text = "Re.."
        '
        'txt_DL_Name
        '
        Me.txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Name.Location = New System.Drawing.Point(503, 61)
        Me.txt_DL_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_DL_Name.Name = "txt_DL_Name"
        Me.txt_DL_Name.Size = New System.Drawing.Size(298, 25)
        Me.txt_DL_Name.TabIndex = 36
        '
        'txt_DL_ID
        '
        Me.txt_DL_ID.Location = New System.Drawing.Point(503, 33)
        Me.txt_DL_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_DL_ID.Name = "txt_DL_ID"
        Me.txt_DL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_DL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_DL_ID.Size = New System.Drawing.Size(201, 24)
        Me.txt_DL_ID.TabIndex = 30
        Me.txt_DL_ID.ToolTip = "เลือกข้อมูลผู้จำหน่าย"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(424, 66)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl4.TabIndex = 35
        Me.LabelControl4.Text = "ชื่อผู้จำหน่าย"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(139, 35)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(241, 25)
        Me.DateTimePicker1.TabIndex = 31
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(411, 35)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl3.TabIndex = 34
        Me.LabelControl3.Text = "เลขที่ผู้จำหน่าย"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(57, 40)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 32
        Me.LabelControl1.Text = "วันที่รับสินค้า"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(40, 68)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl2.TabIndex = 33
        Me.LabelControl2.Text = "เลขที่ใบรับสินค้า"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(811, 154)
        Me.XtraTabPage2.Text = " ข้อมูลผู้จำหน่าย  "
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.Lbl_Dl_Tax_ID)
        Me.GroupControl1.Controls.Add(Me.Lbl_DL_Address2)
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
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(811, 154)
        Me.GroupControl1.TabIndex = 0
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(622, 30)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl23.TabIndex = 46
        Me.LabelControl23.Text = "TaxID"
        '
        'Lbl_Dl_Tax_ID
        '
        Me.Lbl_Dl_Tax_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dl_Tax_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Dl_Tax_ID.Appearance.Options.UseFont = True
        Me.Lbl_Dl_Tax_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Dl_Tax_ID.Location = New System.Drawing.Point(666, 28)
        Me.Lbl_Dl_Tax_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_Dl_Tax_ID.Name = "Lbl_Dl_Tax_ID"
        Me.Lbl_Dl_Tax_ID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_Dl_Tax_ID.TabIndex = 45
        Me.Lbl_Dl_Tax_ID.Text = "xxx"
        '
        'Lbl_DL_Address2
        '
        Me.Lbl_DL_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Address2.Appearance.Options.UseFont = True
        Me.Lbl_DL_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Address2.Location = New System.Drawing.Point(405, 84)
        Me.Lbl_DL_Address2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_DL_Address2.Name = "Lbl_DL_Address2"
        Me.Lbl_DL_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Address2.TabIndex = 44
        Me.Lbl_DL_Address2.Text = "xxx"
        '
        'Lbl_DL_Email
        '
        Me.Lbl_DL_Email.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Email.Appearance.Options.UseFont = True
        Me.Lbl_DL_Email.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Email.Location = New System.Drawing.Point(502, 58)
        Me.Lbl_DL_Email.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_DL_Phone.Location = New System.Drawing.Point(429, 31)
        Me.Lbl_DL_Phone.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_DL_Phone.Name = "Lbl_DL_Phone"
        Me.Lbl_DL_Phone.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_Phone.TabIndex = 42
        Me.Lbl_DL_Phone.Text = "xxx"
        '
        'Lbl_DL_Address
        '
        Me.Lbl_DL_Address.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DL_Address.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DL_Address.Appearance.Options.UseFont = True
        Me.Lbl_DL_Address.Appearance.Options.UseForeColor = True
        Me.Lbl_DL_Address.Location = New System.Drawing.Point(126, 84)
        Me.Lbl_DL_Address.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_DL_Name.Location = New System.Drawing.Point(126, 57)
        Me.Lbl_DL_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_DL_id.Location = New System.Drawing.Point(126, 30)
        Me.Lbl_DL_id.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_DL_id.Name = "Lbl_DL_id"
        Me.Lbl_DL_id.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_DL_id.TabIndex = 39
        Me.Lbl_DL_id.Text = "xxx"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(428, 58)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl11.TabIndex = 37
        Me.LabelControl11.Text = "อีเมลล์"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(357, 31)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl10.TabIndex = 36
        Me.LabelControl10.Text = "เบอร์โทร"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(9, 84)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl9.TabIndex = 35
        Me.LabelControl9.Text = "ที่อยู่"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(9, 57)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl8.TabIndex = 34
        Me.LabelControl8.Text = "ชื่อผู้จำหน่าย"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(9, 30)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "เลขที่ผู้จำหน่าย"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.ImageOptions.Image = CType(resources.GetObject("XtraTabPage3.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(811, 154)
        Me.XtraTabPage3.Text = " ข้อมูลหน้าร้าน  "
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Combo_BK_Name)
        Me.GroupControl3.Controls.Add(Me.Txt_BK_Number)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.LabelControl32)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Address2)
        Me.GroupControl3.Controls.Add(Me.Lbl_TaxShop_ID)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Email)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Phone)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Address)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Name)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_ID)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(811, 154)
        Me.GroupControl3.TabIndex = 1
        '
        'Combo_BK_Name
        '
        Me.Combo_BK_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_BK_Name.FormattingEnabled = True
        Me.Combo_BK_Name.Items.AddRange(New Object() {"ขายสินค้าทั่วไป", "รับเหมาโครงการ"})
        Me.Combo_BK_Name.Location = New System.Drawing.Point(127, 129)
        Me.Combo_BK_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_BK_Name.Name = "Combo_BK_Name"
        Me.Combo_BK_Name.Size = New System.Drawing.Size(313, 24)
        Me.Combo_BK_Name.TabIndex = 56
        '
        'Txt_BK_Number
        '
        Me.Txt_BK_Number.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_BK_Number.Location = New System.Drawing.Point(544, 130)
        Me.Txt_BK_Number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_BK_Number.Name = "Txt_BK_Number"
        Me.Txt_BK_Number.ReadOnly = True
        Me.Txt_BK_Number.Size = New System.Drawing.Size(217, 23)
        Me.Txt_BK_Number.TabIndex = 55
        Me.Txt_BK_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(454, 133)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl17.TabIndex = 54
        Me.LabelControl17.Text = "เลขสมุดบัญชี"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(28, 133)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl32.TabIndex = 53
        Me.LabelControl32.Text = "ชื่อสมุดบัญชีจ่าย"
        '
        'Lbl_shp_Address2
        '
        Me.Lbl_shp_Address2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Address2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Address2.Appearance.Options.UseFont = True
        Me.Lbl_shp_Address2.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Address2.Location = New System.Drawing.Point(126, 89)
        Me.Lbl_shp_Address2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_shp_Address2.Name = "Lbl_shp_Address2"
        Me.Lbl_shp_Address2.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_Address2.TabIndex = 52
        Me.Lbl_shp_Address2.Text = "xxx"
        '
        'Lbl_TaxShop_ID
        '
        Me.Lbl_TaxShop_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TaxShop_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_TaxShop_ID.Appearance.Options.UseFont = True
        Me.Lbl_TaxShop_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_TaxShop_ID.Location = New System.Drawing.Point(604, 84)
        Me.Lbl_TaxShop_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_TaxShop_ID.Name = "Lbl_TaxShop_ID"
        Me.Lbl_TaxShop_ID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_TaxShop_ID.TabIndex = 51
        Me.Lbl_TaxShop_ID.Text = "xxx"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(559, 84)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl22.TabIndex = 50
        Me.LabelControl22.Text = "TaxID"
        '
        'Lbl_shp_Email
        '
        Me.Lbl_shp_Email.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_shp_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_shp_Email.Appearance.Options.UseFont = True
        Me.Lbl_shp_Email.Appearance.Options.UseForeColor = True
        Me.Lbl_shp_Email.Location = New System.Drawing.Point(586, 58)
        Me.Lbl_shp_Email.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_shp_Phone.Location = New System.Drawing.Point(586, 31)
        Me.Lbl_shp_Phone.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_shp_Address.Location = New System.Drawing.Point(126, 62)
        Me.Lbl_shp_Address.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_shp_Name.Location = New System.Drawing.Point(180, 31)
        Me.Lbl_shp_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.Lbl_shp_ID.Location = New System.Drawing.Point(126, 30)
        Me.Lbl_shp_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_shp_ID.Name = "Lbl_shp_ID"
        Me.Lbl_shp_ID.Size = New System.Drawing.Size(19, 16)
        Me.Lbl_shp_ID.TabIndex = 45
        Me.Lbl_shp_ID.Text = "xxx"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(530, 58)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl14.TabIndex = 43
        Me.LabelControl14.Text = "อีเมลล์"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(485, 31)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl15.TabIndex = 42
        Me.LabelControl15.Text = "เบอร์โทรศัพท์"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(28, 62)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl16.TabIndex = 41
        Me.LabelControl16.Text = "ที่อยู่หน้าร้าน"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(28, 30)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl18.TabIndex = 39
        Me.LabelControl18.Text = "เลขที่หน้าร้าน"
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
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(827, 0)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 733)
        Me.SplitterControl1.TabIndex = 3
        Me.SplitterControl1.TabStop = False
        '
        'frm_New_Recive_Prd
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 733)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Recive_Prd.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Name = "frm_New_Recive_Prd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รับจำนวนสินค้าเข้าระบบ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Chk_Hist_Prd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Search.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.DataGridView2_SN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.Panel_price_cost.ResumeLayout(False)
        Me.Panel_price_cost.PerformLayout()
        CType(Me.PanelControl_price_cost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl_price_cost.ResumeLayout(False)
        Me.PanelControl_price_cost.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txt_Order_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Recive_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
