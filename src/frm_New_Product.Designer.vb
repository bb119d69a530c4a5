Partial Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Product))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.Chk_Open_Price_Sale_IF = New DevExpress.XtraEditors.CheckEdit()
        Me.Btn_confrim_Price_sale_IF = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Qty_Max = New System.Windows.Forms.TextBox()
        Me.txt_Qty_Min = New System.Windows.Forms.TextBox()
        Me.Txt_Price_Sale_IF = New System.Windows.Forms.TextBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save_Price_sale_IF = New DevExpress.XtraEditors.CheckButton()
        Me.Group_Prd_Link = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Amount_Show = New System.Windows.Forms.TextBox()
        Me.Txt_Amount_Cal = New System.Windows.Forms.TextBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Name_Unit = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Prd_Link = New DevExpress.XtraEditors.CheckEdit()
        Me.Btn_Prd_Link_OK = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Amount_Link = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Unit_Link = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Name_Link = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_ID_Link = New DevExpress.XtraEditors.ButtonEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_del = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Prd_Confrim = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.lBL_Grub_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Grub_Name = New System.Windows.Forms.ComboBox()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Point = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Discount = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Low = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Price_Sale_Unit = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Price_Sale = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_Price_Cos = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Combo_Type_Prd = New System.Windows.Forms.ComboBox()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_inbox = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty_Inbox = New System.Windows.Forms.TextBox()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Prd_Stock_Min = New DevExpress.XtraEditors.CheckEdit()
        Me.Cmb_Unit = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Detail = New System.Windows.Forms.TextBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_Ad_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Group_Edit_Qty = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Edit_Qty = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Unit = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_New_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Name_pic = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Path = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.PictureBox1 = New DevExpress.XtraEditors.PictureEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_CreateID = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Ad_Search_Prd = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.Chk_Open_Price_Sale_IF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.Group_Prd_Link, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Prd_Link.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Chk_Prd_Link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Prd_ID_Link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txt_Price_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Price_Cos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Chk_Prd_Stock_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.Group_Edit_Qty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Edit_Qty.SuspendLayout()
        CType(Me.PictureBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1290, 728)
        Me.PanelControl1.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 2)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1286, 724)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage1.Controls.Add(Me.Group_Prd_Link)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1278, 691)
        Me.XtraTabPage1.Text = "ตั้งค่าข้อมูลสินค้าทั่วไป"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.ListView2)
        Me.GroupControl7.Controls.Add(Me.PanelControl6)
        Me.GroupControl7.Controls.Add(Me.PanelControl4)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(471, 359)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(807, 278)
        Me.GroupControl7.TabIndex = 40
        Me.GroupControl7.Text = "ตั้งค่าเงื่อนไขราคาขาย ตามจำนวนสินค้า"
        '
        'ListView2
        '
        Me.ListView2.AllowDrop = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 94)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(803, 141)
        Me.ListView2.TabIndex = 100
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "*"
        Me.ColumnHeader2.Width = 30
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "หมายเลขสินค้า"
        Me.ColumnHeader3.Width = 160
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ชื่อสินค้า"
        Me.ColumnHeader4.Width = 180
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "หน่วยนับ"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "เริ่มที่จำนวน"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ถึงจำนวน"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "ใช้ราคาขาย"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "คำอธิบาย"
        Me.ColumnHeader9.Width = 360
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.Chk_Open_Price_Sale_IF)
        Me.PanelControl6.Controls.Add(Me.Btn_confrim_Price_sale_IF)
        Me.PanelControl6.Controls.Add(Me.txt_Qty_Max)
        Me.PanelControl6.Controls.Add(Me.txt_Qty_Min)
        Me.PanelControl6.Controls.Add(Me.Txt_Price_Sale_IF)
        Me.PanelControl6.Controls.Add(Me.LabelControl25)
        Me.PanelControl6.Controls.Add(Me.LabelControl23)
        Me.PanelControl6.Controls.Add(Me.LabelControl24)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(803, 71)
        Me.PanelControl6.TabIndex = 102
        '
        'Chk_Open_Price_Sale_IF
        '
        Me.Chk_Open_Price_Sale_IF.Location = New System.Drawing.Point(24, 3)
        Me.Chk_Open_Price_Sale_IF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Open_Price_Sale_IF.Name = "Chk_Open_Price_Sale_IF"
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.Options.UseFont = True
        Me.Chk_Open_Price_Sale_IF.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Open_Price_Sale_IF.Properties.Caption = "เปิด / ปิด การใช้ราคาขาย แบบมีเงื่อนไขตาม (จำนวนสินค้า)"
        Me.Chk_Open_Price_Sale_IF.Size = New System.Drawing.Size(593, 20)
        Me.Chk_Open_Price_Sale_IF.TabIndex = 53
        '
        'Btn_confrim_Price_sale_IF
        '
        Me.Btn_confrim_Price_sale_IF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_confrim_Price_sale_IF.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_confrim_Price_sale_IF.Appearance.Options.UseFont = True
        Me.Btn_confrim_Price_sale_IF.Appearance.Options.UseForeColor = True
        Me.Btn_confrim_Price_sale_IF.Enabled = False
        Me.Btn_confrim_Price_sale_IF.ImageOptions.Image = CType(resources.GetObject("Btn_confrim_Price_sale_IF.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_confrim_Price_sale_IF.Location = New System.Drawing.Point(716, 32)
        Me.Btn_confrim_Price_sale_IF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_confrim_Price_sale_IF.Name = "Btn_confrim_Price_sale_IF"
        Me.Btn_confrim_Price_sale_IF.Size = New System.Drawing.Size(75, 28)
        Me.Btn_confrim_Price_sale_IF.TabIndex = 101
        Me.Btn_confrim_Price_sale_IF.Text = "ตกลง"
        '
        'txt_Qty_Max
        '
        Me.txt_Qty_Max.BackColor = System.Drawing.Color.White
        Me.txt_Qty_Max.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Qty_Max.Location = New System.Drawing.Point(265, 33)
        Me.txt_Qty_Max.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Qty_Max.Multiline = True
        Me.txt_Qty_Max.Name = "txt_Qty_Max"
        Me.txt_Qty_Max.Size = New System.Drawing.Size(88, 27)
        Me.txt_Qty_Max.TabIndex = 95
        Me.txt_Qty_Max.Text = "1"
        Me.txt_Qty_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Qty_Min
        '
        Me.txt_Qty_Min.BackColor = System.Drawing.Color.White
        Me.txt_Qty_Min.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Qty_Min.Location = New System.Drawing.Point(97, 31)
        Me.txt_Qty_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Qty_Min.Name = "txt_Qty_Min"
        Me.txt_Qty_Min.Size = New System.Drawing.Size(88, 23)
        Me.txt_Qty_Min.TabIndex = 94
        Me.txt_Qty_Min.Text = "1"
        Me.txt_Qty_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Price_Sale_IF
        '
        Me.Txt_Price_Sale_IF.BackColor = System.Drawing.Color.White
        Me.Txt_Price_Sale_IF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price_Sale_IF.Location = New System.Drawing.Point(547, 33)
        Me.Txt_Price_Sale_IF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Price_Sale_IF.Multiline = True
        Me.Txt_Price_Sale_IF.Name = "Txt_Price_Sale_IF"
        Me.Txt_Price_Sale_IF.Size = New System.Drawing.Size(139, 27)
        Me.Txt_Price_Sale_IF.TabIndex = 96
        Me.Txt_Price_Sale_IF.Text = "0.00"
        Me.Txt_Price_Sale_IF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(380, 40)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(122, 14)
        Me.LabelControl25.TabIndex = 98
        Me.LabelControl25.Text = "จะได้รับราคา บาท/หน่วย"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(23, 36)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl23.TabIndex = 53
        Me.LabelControl23.Text = "เริ่มที่จำนวน"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(199, 38)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl24.TabIndex = 97
        Me.LabelControl24.Text = "ถึงจำนวน"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CheckButton1)
        Me.PanelControl4.Controls.Add(Me.CheckButton2)
        Me.PanelControl4.Controls.Add(Me.Btn_Save_Price_sale_IF)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 235)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(803, 41)
        Me.PanelControl4.TabIndex = 99
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(141, 7)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(83, 28)
        Me.CheckButton1.TabIndex = 45
        Me.CheckButton1.Text = "Delete"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.ImageOptions.Image = CType(resources.GetObject("CheckButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(15, 7)
        Me.CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(101, 28)
        Me.CheckButton2.TabIndex = 44
        Me.CheckButton2.Text = "Delete ALL"
        '
        'Btn_Save_Price_sale_IF
        '
        Me.Btn_Save_Price_sale_IF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save_Price_sale_IF.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save_Price_sale_IF.Appearance.Options.UseFont = True
        Me.Btn_Save_Price_sale_IF.Appearance.Options.UseForeColor = True
        Me.Btn_Save_Price_sale_IF.ImageOptions.Image = CType(resources.GetObject("Btn_Save_Price_sale_IF.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Save_Price_sale_IF.Location = New System.Drawing.Point(642, 7)
        Me.Btn_Save_Price_sale_IF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save_Price_sale_IF.Name = "Btn_Save_Price_sale_IF"
        Me.Btn_Save_Price_sale_IF.Size = New System.Drawing.Size(149, 28)
        Me.Btn_Save_Price_sale_IF.TabIndex = 43
        Me.Btn_Save_Price_sale_IF.Text = "บันทึกรายการเงื่อนไข"
        Me.Btn_Save_Price_sale_IF.Visible = False
        '
        'Group_Prd_Link
        '
        Me.Group_Prd_Link.Controls.Add(Me.ListView1)
        Me.Group_Prd_Link.Controls.Add(Me.PanelControl2)
        Me.Group_Prd_Link.Controls.Add(Me.PanelControl3)
        Me.Group_Prd_Link.Dock = System.Windows.Forms.DockStyle.Top
        Me.Group_Prd_Link.Location = New System.Drawing.Point(471, 0)
        Me.Group_Prd_Link.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Group_Prd_Link.Name = "Group_Prd_Link"
        Me.Group_Prd_Link.Size = New System.Drawing.Size(807, 359)
        Me.Group_Prd_Link.TabIndex = 39
        Me.Group_Prd_Link.Text = "รายการหมายเลขเชื่อมโยงการตัดสต็อกสินค้า"
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader1})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 188)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(803, 125)
        Me.ListView1.TabIndex = 8
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "*"
        Me.ColumnHeader18.Width = 30
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "หมายเลขเมื่อขาย"
        Me.ColumnHeader19.Width = 120
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "หมายเลขเชื่อมโยงตัด"
        Me.ColumnHeader20.Width = 160
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "ชื่อรายการสินค้าเชื่องโยงตัด"
        Me.ColumnHeader33.Width = 140
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "หน่วยนับ"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader34.Width = 80
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "จำนวนตัด สต็อกออก"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 260
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Controls.Add(Me.Chk_Prd_Link)
        Me.PanelControl2.Controls.Add(Me.Btn_Prd_Link_OK)
        Me.PanelControl2.Controls.Add(Me.LabelControl19)
        Me.PanelControl2.Controls.Add(Me.Txt_Prd_Amount_Link)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.Txt_Prd_Unit_Link)
        Me.PanelControl2.Controls.Add(Me.Txt_Prd_Name_Link)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.Txt_Prd_ID_Link)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(803, 165)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Amount_Show)
        Me.GroupBox1.Controls.Add(Me.Txt_Amount_Cal)
        Me.GroupBox1.Controls.Add(Me.LabelControl20)
        Me.GroupBox1.Controls.Add(Me.LabelControl22)
        Me.GroupBox1.Controls.Add(Me.Lbl_Name_Unit)
        Me.GroupBox1.Controls.Add(Me.LabelControl21)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(50, 39)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(741, 63)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ฟังชั่งนี้ สำหรับคำนวนหายอดจำนวตัดสต็อก โดยการกรอกจำนวนภายใน ลงในช่องสีเหลืองแ" &
    "ล้ว Enter"
        '
        'Txt_Amount_Show
        '
        Me.Txt_Amount_Show.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Amount_Show.Location = New System.Drawing.Point(342, 28)
        Me.Txt_Amount_Show.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amount_Show.Name = "Txt_Amount_Show"
        Me.Txt_Amount_Show.Size = New System.Drawing.Size(353, 23)
        Me.Txt_Amount_Show.TabIndex = 57
        Me.Txt_Amount_Show.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Amount_Cal
        '
        Me.Txt_Amount_Cal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Amount_Cal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Amount_Cal.Location = New System.Drawing.Point(224, 28)
        Me.Txt_Amount_Cal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amount_Cal.Name = "Txt_Amount_Cal"
        Me.Txt_Amount_Cal.Size = New System.Drawing.Size(79, 23)
        Me.Txt_Amount_Cal.TabIndex = 44
        Me.Txt_Amount_Cal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(15, 34)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(7, 14)
        Me.LabelControl20.TabIndex = 53
        Me.LabelControl20.Text = "1"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(310, 33)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(9, 14)
        Me.LabelControl22.TabIndex = 56
        Me.LabelControl22.Text = "="
        '
        'Lbl_Name_Unit
        '
        Me.Lbl_Name_Unit.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Name_Unit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Name_Unit.Appearance.Options.UseFont = True
        Me.Lbl_Name_Unit.Appearance.Options.UseForeColor = True
        Me.Lbl_Name_Unit.Location = New System.Drawing.Point(43, 33)
        Me.Lbl_Name_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Name_Unit.Name = "Lbl_Name_Unit"
        Me.Lbl_Name_Unit.Size = New System.Drawing.Size(15, 18)
        Me.Lbl_Name_Unit.TabIndex = 54
        Me.Lbl_Name_Unit.Text = "..."
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(84, 33)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(108, 14)
        Me.LabelControl21.TabIndex = 55
        Me.LabelControl21.Text = "หาร ด้วยจำนวนภายใน"
        '
        'Chk_Prd_Link
        '
        Me.Chk_Prd_Link.Location = New System.Drawing.Point(10, 9)
        Me.Chk_Prd_Link.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Prd_Link.Name = "Chk_Prd_Link"
        Me.Chk_Prd_Link.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Prd_Link.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Chk_Prd_Link.Properties.Appearance.Options.UseFont = True
        Me.Chk_Prd_Link.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Prd_Link.Properties.Caption = "เปิด / ปิด การเชื่อมโยงการตัดสต็อกสินค้า ที่มีหน่วยนับแยกเป็น  ลัง / แพ็ค / ชิ้น"
        Me.Chk_Prd_Link.Size = New System.Drawing.Size(598, 20)
        Me.Chk_Prd_Link.TabIndex = 40
        '
        'Btn_Prd_Link_OK
        '
        Me.Btn_Prd_Link_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Prd_Link_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Prd_Link_OK.Appearance.Options.UseFont = True
        Me.Btn_Prd_Link_OK.Appearance.Options.UseForeColor = True
        Me.Btn_Prd_Link_OK.ImageOptions.Image = CType(resources.GetObject("Btn_Prd_Link_OK.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Prd_Link_OK.Location = New System.Drawing.Point(714, 135)
        Me.Btn_Prd_Link_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Prd_Link_OK.Name = "Btn_Prd_Link_OK"
        Me.Btn_Prd_Link_OK.Size = New System.Drawing.Size(75, 28)
        Me.Btn_Prd_Link_OK.TabIndex = 41
        Me.Btn_Prd_Link_OK.Text = "ตกลง"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(519, 110)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl19.TabIndex = 41
        Me.LabelControl19.Text = "จำนวนตัดสต็อก"
        '
        'Txt_Prd_Amount_Link
        '
        Me.Txt_Prd_Amount_Link.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Amount_Link.Location = New System.Drawing.Point(523, 135)
        Me.Txt_Prd_Amount_Link.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Amount_Link.Name = "Txt_Prd_Amount_Link"
        Me.Txt_Prd_Amount_Link.Size = New System.Drawing.Size(184, 23)
        Me.Txt_Prd_Amount_Link.TabIndex = 42
        Me.Txt_Prd_Amount_Link.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(461, 110)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl18.TabIndex = 41
        Me.LabelControl18.Text = "หน่วยนับ"
        '
        'Txt_Prd_Unit_Link
        '
        Me.Txt_Prd_Unit_Link.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Unit_Link.Location = New System.Drawing.Point(461, 135)
        Me.Txt_Prd_Unit_Link.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Unit_Link.Name = "Txt_Prd_Unit_Link"
        Me.Txt_Prd_Unit_Link.Size = New System.Drawing.Size(54, 23)
        Me.Txt_Prd_Unit_Link.TabIndex = 42
        Me.Txt_Prd_Unit_Link.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Prd_Name_Link
        '
        Me.Txt_Prd_Name_Link.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Name_Link.Location = New System.Drawing.Point(208, 135)
        Me.Txt_Prd_Name_Link.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Name_Link.Name = "Txt_Prd_Name_Link"
        Me.Txt_Prd_Name_Link.Size = New System.Drawing.Size(242, 23)
        Me.Txt_Prd_Name_Link.TabIndex = 38
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(213, 110)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(82, 14)
        Me.LabelControl17.TabIndex = 37
        Me.LabelControl17.Text = "ชื่อ รายการสินค้า"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(11, 110)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(118, 14)
        Me.LabelControl16.TabIndex = 37
        Me.LabelControl16.Text = "หมายเลขสินค้าเชื่อมโยง"
        '
        'Txt_Prd_ID_Link
        '
        Me.Txt_Prd_ID_Link.Location = New System.Drawing.Point(11, 135)
        Me.Txt_Prd_ID_Link.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_ID_Link.Name = "Txt_Prd_ID_Link"
        Me.Txt_Prd_ID_Link.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_ID_Link.Properties.Appearance.Options.UseFont = True
        Me.Txt_Prd_ID_Link.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Prd_ID_Link.Size = New System.Drawing.Size(190, 22)
        Me.Txt_Prd_ID_Link.TabIndex = 35
        Me.Txt_Prd_ID_Link.ToolTip = "ค้นหารายการสินค้า"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btn_del)
        Me.PanelControl3.Controls.Add(Me.btn_Del_All)
        Me.PanelControl3.Controls.Add(Me.Btn_Prd_Confrim)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 313)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(803, 44)
        Me.PanelControl3.TabIndex = 9
        '
        'btn_del
        '
        Me.btn_del.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_del.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_del.Appearance.Options.UseFont = True
        Me.btn_del.Appearance.Options.UseForeColor = True
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.ImageOptions.Image = CType(resources.GetObject("btn_del.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_del.Location = New System.Drawing.Point(141, 7)
        Me.btn_del.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(83, 28)
        Me.btn_del.TabIndex = 45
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
        Me.btn_Del_All.Location = New System.Drawing.Point(15, 7)
        Me.btn_Del_All.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(101, 28)
        Me.btn_Del_All.TabIndex = 44
        Me.btn_Del_All.Text = "Delete ALL"
        '
        'Btn_Prd_Confrim
        '
        Me.Btn_Prd_Confrim.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Prd_Confrim.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Prd_Confrim.Appearance.Options.UseFont = True
        Me.Btn_Prd_Confrim.Appearance.Options.UseForeColor = True
        Me.Btn_Prd_Confrim.ImageOptions.Image = CType(resources.GetObject("Btn_Prd_Confrim.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Prd_Confrim.Location = New System.Drawing.Point(642, 6)
        Me.Btn_Prd_Confrim.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Prd_Confrim.Name = "Btn_Prd_Confrim"
        Me.Btn_Prd_Confrim.Size = New System.Drawing.Size(149, 28)
        Me.Btn_Prd_Confrim.TabIndex = 43
        Me.Btn_Prd_Confrim.Text = "บันทึกรายการเชื่อมโยง"
        Me.Btn_Prd_Confrim.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(471, 637)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "เพิ่ม - แก้ไขรายการสินค้า"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl31)
        Me.GroupControl4.Controls.Add(Me.lBL_Grub_ID)
        Me.GroupControl4.Controls.Add(Me.Combo_Grub_Name)
        Me.GroupControl4.Controls.Add(Me.CheckButton3)
        Me.GroupControl4.Controls.Add(Me.LabelControl15)
        Me.GroupControl4.Controls.Add(Me.txt_Prd_Point)
        Me.GroupControl4.Controls.Add(Me.LabelControl12)
        Me.GroupControl4.Controls.Add(Me.LabelControl13)
        Me.GroupControl4.Controls.Add(Me.txt_Prd_Discount)
        Me.GroupControl4.Controls.Add(Me.LabelControl11)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.txt_Prd_Low)
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(2, 388)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(467, 247)
        Me.GroupControl4.TabIndex = 42
        Me.GroupControl4.Text = "ตั้งค่าตัวสินค้า"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(22, 72)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl31.TabIndex = 105
        Me.LabelControl31.Text = "รหัสกลุ่มสินค้า"
        '
        'lBL_Grub_ID
        '
        Me.lBL_Grub_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBL_Grub_ID.Appearance.Options.UseFont = True
        Me.lBL_Grub_ID.Location = New System.Drawing.Point(106, 72)
        Me.lBL_Grub_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lBL_Grub_ID.Name = "lBL_Grub_ID"
        Me.lBL_Grub_ID.Size = New System.Drawing.Size(76, 16)
        Me.lBL_Grub_ID.TabIndex = 104
        Me.lBL_Grub_ID.Text = "รหัสกลุ่มสินค้า"
        '
        'Combo_Grub_Name
        '
        Me.Combo_Grub_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Grub_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Grub_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Grub_Name.FormattingEnabled = True
        Me.Combo_Grub_Name.Location = New System.Drawing.Point(106, 32)
        Me.Combo_Grub_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Grub_Name.Name = "Combo_Grub_Name"
        Me.Combo_Grub_Name.Size = New System.Drawing.Size(265, 26)
        Me.Combo_Grub_Name.TabIndex = 103
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.ImageOptions.Image = CType(resources.GetObject("CheckButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(381, 31)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(61, 28)
        Me.CheckButton3.TabIndex = 102
        Me.CheckButton3.Text = "ค้นหา"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(25, 163)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl15.TabIndex = 49
        Me.LabelControl15.Text = "แต้ม (Point) :"
        '
        'txt_Prd_Point
        '
        Me.txt_Prd_Point.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Point.Location = New System.Drawing.Point(106, 158)
        Me.txt_Prd_Point.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_Point.Name = "txt_Prd_Point"
        Me.txt_Prd_Point.Size = New System.Drawing.Size(265, 26)
        Me.txt_Prd_Point.TabIndex = 50
        Me.txt_Prd_Point.Text = "0.00"
        Me.txt_Prd_Point.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(381, 135)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl12.TabIndex = 48
        Me.LabelControl12.Text = "%"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(45, 132)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl13.TabIndex = 46
        Me.LabelControl13.Text = "มีส่วนลด :"
        '
        'txt_Prd_Discount
        '
        Me.txt_Prd_Discount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Discount.ForeColor = System.Drawing.Color.Red
        Me.txt_Prd_Discount.Location = New System.Drawing.Point(105, 127)
        Me.txt_Prd_Discount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_Discount.Name = "txt_Prd_Discount"
        Me.txt_Prd_Discount.Size = New System.Drawing.Size(266, 26)
        Me.txt_Prd_Discount.TabIndex = 47
        Me.txt_Prd_Discount.Text = "0.00"
        Me.txt_Prd_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(382, 101)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 45
        Me.LabelControl11.Text = "จำนวน"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(17, 101)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl10.TabIndex = 37
        Me.LabelControl10.Text = "เตือนใกล้หมด :"
        '
        'txt_Prd_Low
        '
        Me.txt_Prd_Low.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Low.ForeColor = System.Drawing.Color.Black
        Me.txt_Prd_Low.Location = New System.Drawing.Point(105, 96)
        Me.txt_Prd_Low.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_Low.Name = "txt_Prd_Low"
        Me.txt_Prd_Low.Size = New System.Drawing.Size(267, 26)
        Me.txt_Prd_Low.TabIndex = 38
        Me.txt_Prd_Low.Text = "0"
        Me.txt_Prd_Low.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(18, 32)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl9.TabIndex = 43
        Me.LabelControl9.Text = "ชื่อกลุ่มสินค้า :"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.Txt_Price_Sale_Unit)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.txt_Price_Sale)
        Me.GroupControl3.Controls.Add(Me.txt_Price_Cos)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 296)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(467, 92)
        Me.GroupControl3.TabIndex = 38
        Me.GroupControl3.Text = "ราคาสินค้า"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(428, 63)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl8.TabIndex = 107
        Me.LabelControl8.Text = "หน่วย"
        '
        'Txt_Price_Sale_Unit
        '
        Me.Txt_Price_Sale_Unit.BackColor = System.Drawing.Color.White
        Me.Txt_Price_Sale_Unit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price_Sale_Unit.Location = New System.Drawing.Point(393, 59)
        Me.Txt_Price_Sale_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Price_Sale_Unit.Name = "Txt_Price_Sale_Unit"
        Me.Txt_Price_Sale_Unit.Size = New System.Drawing.Size(29, 23)
        Me.Txt_Price_Sale_Unit.TabIndex = 102
        Me.Txt_Price_Sale_Unit.Text = "1"
        Me.Txt_Price_Sale_Unit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(382, 64)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(9, 16)
        Me.LabelControl6.TabIndex = 106
        Me.LabelControl6.Text = "="
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(41, 62)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl5.TabIndex = 39
        Me.LabelControl5.Text = "ราคา ขาย :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(30, 30)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl4.TabIndex = 37
        Me.LabelControl4.Text = "ราคา ต้นทุน :"
        '
        'txt_Price_Sale
        '
        Me.txt_Price_Sale.EditValue = "0.00"
        Me.txt_Price_Sale.Location = New System.Drawing.Point(109, 59)
        Me.txt_Price_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Price_Sale.Name = "txt_Price_Sale"
        Me.txt_Price_Sale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Price_Sale.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.txt_Price_Sale.Properties.Appearance.Options.UseFont = True
        Me.txt_Price_Sale.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Price_Sale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Price_Sale.Size = New System.Drawing.Size(267, 24)
        Me.txt_Price_Sale.TabIndex = 38
        Me.txt_Price_Sale.ToolTip = "คำนวนหาผลกำไร / หน่วย"
        '
        'txt_Price_Cos
        '
        Me.txt_Price_Cos.EditValue = "0.00"
        Me.txt_Price_Cos.Location = New System.Drawing.Point(109, 27)
        Me.txt_Price_Cos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Price_Cos.Name = "txt_Price_Cos"
        Me.txt_Price_Cos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Price_Cos.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_Price_Cos.Properties.Appearance.Options.UseFont = True
        Me.txt_Price_Cos.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Price_Cos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Price_Cos.Size = New System.Drawing.Size(267, 24)
        Me.txt_Price_Cos.TabIndex = 37
        Me.txt_Price_Cos.ToolTip = "คำนวนหาราคาต้นทุนสินค้า"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Combo_Type_Prd)
        Me.GroupControl2.Controls.Add(Me.CheckButton4)
        Me.GroupControl2.Controls.Add(Me.Lbl_inbox)
        Me.GroupControl2.Controls.Add(Me.Txt_Qty_Inbox)
        Me.GroupControl2.Controls.Add(Me.LabelControl28)
        Me.GroupControl2.Controls.Add(Me.LabelControl26)
        Me.GroupControl2.Controls.Add(Me.Chk_Prd_Stock_Min)
        Me.GroupControl2.Controls.Add(Me.Cmb_Unit)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl32)
        Me.GroupControl2.Controls.Add(Me.txt_Prd_Name)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.txt_Prd_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.txt_Prd_Detail)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 23)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(467, 273)
        Me.GroupControl2.TabIndex = 37
        Me.GroupControl2.Text = "รายการสินค้า"
        '
        'Combo_Type_Prd
        '
        Me.Combo_Type_Prd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type_Prd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type_Prd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Prd.ForeColor = System.Drawing.Color.Red
        Me.Combo_Type_Prd.FormattingEnabled = True
        Me.Combo_Type_Prd.Items.AddRange(New Object() {"เป็นสินค้า (เก็บสต็อก)", "เป็นสินค้า (เก็บสต็อก SerialNumber)", "เป็นค่าแรง/บริการ (ไม่เก็บสต็อก)"})
        Me.Combo_Type_Prd.Location = New System.Drawing.Point(110, 189)
        Me.Combo_Type_Prd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Type_Prd.Name = "Combo_Type_Prd"
        Me.Combo_Type_Prd.Size = New System.Drawing.Size(267, 26)
        Me.Combo_Type_Prd.TabIndex = 104
        Me.Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)"
        '
        'CheckButton4
        '
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton4.ImageOptions.Image = CType(resources.GetObject("CheckButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton4.Location = New System.Drawing.Point(386, 156)
        Me.CheckButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(60, 28)
        Me.CheckButton4.TabIndex = 103
        Me.CheckButton4.Text = "เพิ่ม"
        '
        'Lbl_inbox
        '
        Me.Lbl_inbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_inbox.Appearance.Options.UseFont = True
        Me.Lbl_inbox.Location = New System.Drawing.Point(266, 254)
        Me.Lbl_inbox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_inbox.Name = "Lbl_inbox"
        Me.Lbl_inbox.Size = New System.Drawing.Size(123, 16)
        Me.Lbl_inbox.TabIndex = 59
        Me.Lbl_inbox.Text = "จำนวนหน่วยลองภายใน"
        '
        'Txt_Qty_Inbox
        '
        Me.Txt_Qty_Inbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Qty_Inbox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Inbox.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Qty_Inbox.Location = New System.Drawing.Point(275, 226)
        Me.Txt_Qty_Inbox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Qty_Inbox.Name = "Txt_Qty_Inbox"
        Me.Txt_Qty_Inbox.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Qty_Inbox.TabIndex = 58
        Me.Txt_Qty_Inbox.Text = "จำนวนภายใน"
        Me.Txt_Qty_Inbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Qty_Inbox.Visible = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(21, 194)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl28.TabIndex = 57
        Me.LabelControl28.Text = "การเก็บสต้อก :"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(17, 225)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl26.TabIndex = 55
        Me.LabelControl26.Text = "รูปแบบหน่วยนับ"
        '
        'Chk_Prd_Stock_Min
        '
        Me.Chk_Prd_Stock_Min.EditValue = True
        Me.Chk_Prd_Stock_Min.Location = New System.Drawing.Point(110, 223)
        Me.Chk_Prd_Stock_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Prd_Stock_Min.Name = "Chk_Prd_Stock_Min"
        Me.Chk_Prd_Stock_Min.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Prd_Stock_Min.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Chk_Prd_Stock_Min.Properties.Appearance.Options.UseFont = True
        Me.Chk_Prd_Stock_Min.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Prd_Stock_Min.Properties.Caption = "สินค้าหน่วยย่อยสุด "
        Me.Chk_Prd_Stock_Min.Size = New System.Drawing.Size(155, 20)
        Me.Chk_Prd_Stock_Min.TabIndex = 53
        '
        'Cmb_Unit
        '
        Me.Cmb_Unit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cmb_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cmb_Unit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Unit.FormattingEnabled = True
        Me.Cmb_Unit.Location = New System.Drawing.Point(110, 157)
        Me.Cmb_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cmb_Unit.Name = "Cmb_Unit"
        Me.Cmb_Unit.Size = New System.Drawing.Size(267, 26)
        Me.Cmb_Unit.TabIndex = 36
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(32, 39)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "เลขบาร์โค้ด :"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(286, 42)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(125, MaxProductIdLength)
        Me.LabelControl32.TabIndex = 60
        Me.LabelControl32.Text = "รหัสสินค้าต้องไม่เกิน 13 ตัว"
        '
        'txt_Prd_Name
        '
        Me.txt_Prd_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Name.Location = New System.Drawing.Point(110, 66)
        Me.txt_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_Name.Name = "txt_Prd_Name"
        Me.txt_Prd_Name.Size = New System.Drawing.Size(336, 26)
        Me.txt_Prd_Name.TabIndex = 31
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(47, 162)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "หน่วยนับ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(47, 71)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "ชื่อสินค้า :"
        '
        'txt_Prd_ID
        '
        Me.txt_Prd_ID.Location = New System.Drawing.Point(110, 36)
        Me.txt_Prd_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_ID.Name = "txt_Prd_ID"
        Me.txt_Prd_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Prd_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Prd_ID.Size = New System.Drawing.Size(336, 24)
        Me.txt_Prd_ID.TabIndex = 34
        Me.txt_Prd_ID.ToolTip = "Auto number"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(32, 103)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl7.TabIndex = 32
        Me.LabelControl7.Text = "รายละเอียด :"
        '
        'txt_Prd_Detail
        '
        Me.txt_Prd_Detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Detail.Location = New System.Drawing.Point(110, 98)
        Me.txt_Prd_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_Detail.Multiline = True
        Me.txt_Prd_Detail.Name = "txt_Prd_Detail"
        Me.txt_Prd_Detail.Size = New System.Drawing.Size(336, 53)
        Me.txt_Prd_Detail.TabIndex = 33
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.btn_Ad_Save)
        Me.PanelControl5.Controls.Add(Me.btn_Edit)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(0, 637)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1278, 54)
        Me.PanelControl5.TabIndex = 41
        '
        'btn_Ad_Save
        '
        Me.btn_Ad_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ad_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Ad_Save.Appearance.Options.UseFont = True
        Me.btn_Ad_Save.Appearance.Options.UseForeColor = True
        Me.btn_Ad_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Ad_Save.ImageOptions.Image = CType(resources.GetObject("btn_Ad_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Ad_Save.Location = New System.Drawing.Point(159, 6)
        Me.btn_Ad_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Ad_Save.Name = "btn_Ad_Save"
        Me.btn_Ad_Save.Size = New System.Drawing.Size(168, 43)
        Me.btn_Ad_Save.TabIndex = 39
        Me.btn_Ad_Save.Text = "เพิ่มรายการสินค้า"
        '
        'btn_Edit
        '
        Me.btn_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Edit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Edit.Appearance.Options.UseFont = True
        Me.btn_Edit.Appearance.Options.UseForeColor = True
        Me.btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit.ImageOptions.Image = CType(resources.GetObject("btn_Edit.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Edit.Location = New System.Drawing.Point(159, 6)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(168, 43)
        Me.btn_Edit.TabIndex = 40
        Me.btn_Edit.Text = "แก้ไขรายการสินค้า"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1278, 691)
        Me.XtraTabPage2.Text = "ข้อมูลรูปภาพสินค้าและอื่นๆ"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.Group_Edit_Qty)
        Me.GroupControl5.Controls.Add(Me.ComboBox2)
        Me.GroupControl5.Controls.Add(Me.ComboBox1)
        Me.GroupControl5.Controls.Add(Me.Label3)
        Me.GroupControl5.Controls.Add(Me.ComboBox3)
        Me.GroupControl5.Controls.Add(Me.Label1)
        Me.GroupControl5.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupControl5.Controls.Add(Me.Lbl_Name_pic)
        Me.GroupControl5.Controls.Add(Me.Lbl_Path)
        Me.GroupControl5.Controls.Add(Me.btn_Del_Pic)
        Me.GroupControl5.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupControl5.Controls.Add(Me.PictureBox1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1278, 691)
        Me.GroupControl5.TabIndex = 39
        Me.GroupControl5.Text = "เพิ่ม - ลบรูปภาพ"
        '
        'Group_Edit_Qty
        '
        Me.Group_Edit_Qty.Controls.Add(Me.Btn_Edit_Qty)
        Me.Group_Edit_Qty.Controls.Add(Me.Lbl_Unit)
        Me.Group_Edit_Qty.Controls.Add(Me.Txt_New_Qty)
        Me.Group_Edit_Qty.Controls.Add(Me.LabelControl30)
        Me.Group_Edit_Qty.Enabled = False
        Me.Group_Edit_Qty.Location = New System.Drawing.Point(6, 281)
        Me.Group_Edit_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Group_Edit_Qty.Name = "Group_Edit_Qty"
        Me.Group_Edit_Qty.Size = New System.Drawing.Size(554, 122)
        Me.Group_Edit_Qty.TabIndex = 59
        Me.Group_Edit_Qty.Text = "ต้องการแก้ไขจำนวนสินค้าคงเหลือ"
        '
        'Btn_Edit_Qty
        '
        Me.Btn_Edit_Qty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit_Qty.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_Qty.Appearance.Options.UseFont = True
        Me.Btn_Edit_Qty.Appearance.Options.UseForeColor = True
        Me.Btn_Edit_Qty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Edit_Qty.ImageOptions.Image = CType(resources.GetObject("Btn_Edit_Qty.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Edit_Qty.Location = New System.Drawing.Point(365, 42)
        Me.Btn_Edit_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Edit_Qty.Name = "Btn_Edit_Qty"
        Me.Btn_Edit_Qty.Size = New System.Drawing.Size(114, 28)
        Me.Btn_Edit_Qty.TabIndex = 60
        Me.Btn_Edit_Qty.Text = "แก้ไขจำนวน"
        '
        'Lbl_Unit
        '
        Me.Lbl_Unit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Unit.Appearance.Options.UseFont = True
        Me.Lbl_Unit.Location = New System.Drawing.Point(310, 47)
        Me.Lbl_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Unit.Name = "Lbl_Unit"
        Me.Lbl_Unit.Size = New System.Drawing.Size(28, 14)
        Me.Lbl_Unit.TabIndex = 59
        Me.Lbl_Unit.Text = "หน่วย"
        '
        'Txt_New_Qty
        '
        Me.Txt_New_Qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_New_Qty.Location = New System.Drawing.Point(216, 42)
        Me.Txt_New_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_New_Qty.Name = "Txt_New_Qty"
        Me.Txt_New_Qty.Size = New System.Drawing.Size(74, 23)
        Me.Txt_New_Qty.TabIndex = 57
        Me.Txt_New_Qty.Text = "0.00"
        Me.Txt_New_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(76, 47)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl30.TabIndex = 58
        Me.LabelControl30.Text = "จำนวนสินค้าคงเหลือ"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"100", "200", "250", "300"})
        Me.ComboBox2.Location = New System.Drawing.Point(269, 249)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(74, 24)
        Me.ComboBox2.TabIndex = 43
        Me.ComboBox2.Text = "200"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"100", "200", "250", "300"})
        Me.ComboBox1.Location = New System.Drawing.Point(175, 249)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(74, 24)
        Me.ComboBox1.TabIndex = 42
        Me.ComboBox1.Text = "200"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(349, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "สกุลไฟล์."
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(417, 247)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(74, 24)
        Me.ComboBox3.TabIndex = 41
        Me.ComboBox3.Text = "JPEG"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(32, 252)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 16)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "ขนาดไฟล์ภาพบันทึก"
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(35, 131)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(84, 26)
        Me.btn_Sen_Pic.TabIndex = 39
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'Lbl_Name_pic
        '
        Me.Lbl_Name_pic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Name_pic.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_Name_pic.Appearance.Options.UseFont = True
        Me.Lbl_Name_pic.Appearance.Options.UseForeColor = True
        Me.Lbl_Name_pic.Location = New System.Drawing.Point(163, 218)
        Me.Lbl_Name_pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Name_pic.Name = "Lbl_Name_pic"
        Me.Lbl_Name_pic.Size = New System.Drawing.Size(27, MaxProductIdLength)
        Me.Lbl_Name_pic.TabIndex = 38
        Me.Lbl_Name_pic.Text = "Name"
        '
        'Lbl_Path
        '
        Me.Lbl_Path.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Path.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_Path.Appearance.Options.UseFont = True
        Me.Lbl_Path.Appearance.Options.UseForeColor = True
        Me.Lbl_Path.Location = New System.Drawing.Point(163, 194)
        Me.Lbl_Path.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Path.Name = "Lbl_Path"
        Me.Lbl_Path.Size = New System.Drawing.Size(22, MaxProductIdLength)
        Me.Lbl_Path.TabIndex = 37
        Me.Lbl_Path.Text = "Path"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.Location = New System.Drawing.Point(35, 95)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(84, 28)
        Me.btn_Del_Pic.TabIndex = 2
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(35, 59)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(84, 28)
        Me.btn_Selec_Pic.TabIndex = 1
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(175, 59)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureBox1.Size = New System.Drawing.Size(159, 127)
        Me.PictureBox1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_CreateID, Me.Btn_Ad_Search_Prd})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(230, 52)
        '
        'Btn_CreateID
        '
        Me.Btn_CreateID.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CreateID.ForeColor = System.Drawing.Color.Blue
        Me.Btn_CreateID.Image = My.Resources.Resources.addfile_16x16
        Me.Btn_CreateID.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_CreateID.Name = "Btn_CreateID"
        Me.Btn_CreateID.Size = New System.Drawing.Size(229, 24)
        Me.Btn_CreateID.Text = "1. สร้างรหัสสินค้า"
        '
        'Btn_Ad_Search_Prd
        '
        Me.Btn_Ad_Search_Prd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Search_Prd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Ad_Search_Prd.Image = My.Resources.Resources.newsales_16x16
        Me.Btn_Ad_Search_Prd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Ad_Search_Prd.Name = "Btn_Ad_Search_Prd"
        Me.Btn_Ad_Search_Prd.Size = New System.Drawing.Size(229, 24)
        Me.Btn_Ad_Search_Prd.Text = "2. เพิ่มสินค้าจากแหล่งอื่น"
        '
        'frm_New_Product
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1290, 728)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Product.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Product"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เพิ่ม - แก้ไขรายการสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.Chk_Open_Price_Sale_IF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.Group_Prd_Link, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Prd_Link.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Chk_Prd_Link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Prd_ID_Link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txt_Price_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Price_Cos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.Chk_Prd_Stock_Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.Group_Edit_Qty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Edit_Qty.ResumeLayout(False)
        Me.Group_Edit_Qty.PerformLayout()
        CType(Me.PictureBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
