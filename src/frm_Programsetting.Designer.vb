<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Programsetting
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Programsetting))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_product_delivery_bill = New System.Windows.Forms.TextBox()
        Me.txt_product_order_bill = New System.Windows.Forms.TextBox()
        Me.txt_material_order_bill = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_material_receiv_bill = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2_confirm = New System.Windows.Forms.GroupBox()
        Me.CheckBox3_Cash = New System.Windows.Forms.CheckBox()
        Me.btn_confirm3_cash = New DevExpress.XtraEditors.CheckButton()
        Me.CheckBox2_Credit = New System.Windows.Forms.CheckBox()
        Me.btn_confirm2_credit = New DevExpress.XtraEditors.CheckButton()
        Me.CheckBox1_material_steel = New System.Windows.Forms.CheckBox()
        Me.btn_confirm1 = New DevExpress.XtraEditors.CheckButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1_comfirm = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox_tax = New System.Windows.Forms.GroupBox()
        Me.Label_tax_percent = New System.Windows.Forms.Label()
        Me.txt_vat_percent = New System.Windows.Forms.TextBox()
        Me.chk_vatType_include = New DevExpress.XtraEditors.CheckEdit()
        Me.Label_tax_type = New System.Windows.Forms.Label()
        Me.GroupBox_pipe_factory = New System.Windows.Forms.GroupBox()
        Me.Label_pipe_phase2_sales_clear_note = New System.Windows.Forms.Label()
        Me.btn_confirm_pipe_phase2_sales_clear = New DevExpress.XtraEditors.CheckButton()
        Me.CheckBox_pipe_phase2_sales_clear = New System.Windows.Forms.CheckBox()
        Me.Label_pipe_production_clear_note = New System.Windows.Forms.Label()
        Me.btn_confirm_pipe_production_clear = New DevExpress.XtraEditors.CheckButton()
        Me.CheckBox_pipe_production_clear = New System.Windows.Forms.CheckBox()
        Me.Label_pipe_receive_clear_note = New System.Windows.Forms.Label()
        Me.btn_confirm_pipe_receive_clear = New DevExpress.XtraEditors.CheckButton()
        Me.CheckBox_pipe_receive_clear = New System.Windows.Forms.CheckBox()
        Me.CheckBox_pipe_factory_clear_confirm = New System.Windows.Forms.CheckBox()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage_General_settings = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage_Material = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage_Pipe_factory = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPane2 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.Group_general_pip_factory = New System.Windows.Forms.GroupBox()
        Me.Label_pipe_process_mismatch_note = New System.Windows.Forms.Label()
        Me.CheckBox_pipe_allow_process_mismatch = New System.Windows.Forms.CheckBox()
        Me.Label_pipe_negative_stock_note = New System.Windows.Forms.Label()
        Me.CheckBox_pipe_allow_negative_stock = New System.Windows.Forms.CheckBox()
        Me.TabNavigationPage4 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2_confirm.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        Me.TabNavigationPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox_tax.SuspendLayout()
        CType(Me.chk_vatType_include.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_pipe_factory.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage_General_settings.SuspendLayout()
        Me.XtraTabPage_Material.SuspendLayout()
        Me.XtraTabPage_Pipe_factory.SuspendLayout()
        CType(Me.TabPane2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane2.SuspendLayout()
        Me.TabNavigationPage3.SuspendLayout()
        Me.Group_general_pip_factory.SuspendLayout()
        Me.TabNavigationPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.txt_product_delivery_bill)
        Me.GroupBox1.Controls.Add(Me.txt_product_order_bill)
        Me.GroupBox1.Controls.Add(Me.txt_material_order_bill)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txt_material_receiv_bill)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(272, 208)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. บิลเอกสารระบบ Material"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(245, 125)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl9.TabIndex = 291
        Me.LabelControl9.Text = "ปีเดือน-001"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(245, 95)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl8.TabIndex = 290
        Me.LabelControl8.Text = "ปีเดือน-001"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(245, 65)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl6.TabIndex = 289
        Me.LabelControl6.Text = "ปีเดือน-001"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(245, 35)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl5.TabIndex = 288
        Me.LabelControl5.Text = "ปีเดือน-001"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(11, 166)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(322, 16)
        Me.LabelControl4.TabIndex = 287
        Me.LabelControl4.Text = "** เลขลำดับของเอกสารจะเริ่มนับ 1 ใหม่เมื่อขึ้นเดือนใหม่ **"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(19, 125)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl3.TabIndex = 286
        Me.LabelControl3.Text = "เลขส่งสินค้าออก : "
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(19, 95)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl2.TabIndex = 285
        Me.LabelControl2.Text = "เลขสั่งผลิตสินค้า : "
        '
        'txt_product_delivery_bill
        '
        Me.txt_product_delivery_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_product_delivery_bill.Location = New System.Drawing.Point(126, 120)
        Me.txt_product_delivery_bill.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_product_delivery_bill.Name = "txt_product_delivery_bill"
        Me.txt_product_delivery_bill.Size = New System.Drawing.Size(112, 26)
        Me.txt_product_delivery_bill.TabIndex = 284
        Me.txt_product_delivery_bill.Text = "DR"
        Me.txt_product_delivery_bill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_product_order_bill
        '
        Me.txt_product_order_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_product_order_bill.Location = New System.Drawing.Point(126, 90)
        Me.txt_product_order_bill.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_product_order_bill.Name = "txt_product_order_bill"
        Me.txt_product_order_bill.Size = New System.Drawing.Size(112, 26)
        Me.txt_product_order_bill.TabIndex = 282
        Me.txt_product_order_bill.Text = "PS"
        Me.txt_product_order_bill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_material_order_bill
        '
        Me.txt_material_order_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_material_order_bill.Location = New System.Drawing.Point(126, 60)
        Me.txt_material_order_bill.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_material_order_bill.Name = "txt_material_order_bill"
        Me.txt_material_order_bill.Size = New System.Drawing.Size(112, 26)
        Me.txt_material_order_bill.TabIndex = 280
        Me.txt_material_order_bill.Text = "SL"
        Me.txt_material_order_bill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 65)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl1.TabIndex = 279
        Me.LabelControl1.Text = "เลขตัดแบ่งวัตถุดิบ : "
        '
        'txt_material_receiv_bill
        '
        Me.txt_material_receiv_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_material_receiv_bill.Location = New System.Drawing.Point(126, 30)
        Me.txt_material_receiv_bill.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_material_receiv_bill.Name = "txt_material_receiv_bill"
        Me.txt_material_receiv_bill.Size = New System.Drawing.Size(112, 26)
        Me.txt_material_receiv_bill.TabIndex = 278
        Me.txt_material_receiv_bill.Text = "PQA"
        Me.txt_material_receiv_bill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(17, 35)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl7.TabIndex = 224
        Me.LabelControl7.Text = "เลขรับเข้าวัตถุดิบ : "
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(165, 13)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(149, 40)
        Me.btn_Save.TabIndex = 217
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupBox2_confirm
        '
        Me.GroupBox2_confirm.Controls.Add(Me.CheckBox3_Cash)
        Me.GroupBox2_confirm.Controls.Add(Me.btn_confirm3_cash)
        Me.GroupBox2_confirm.Controls.Add(Me.CheckBox2_Credit)
        Me.GroupBox2_confirm.Controls.Add(Me.btn_confirm2_credit)
        Me.GroupBox2_confirm.Controls.Add(Me.CheckBox1_material_steel)
        Me.GroupBox2_confirm.Controls.Add(Me.btn_confirm1)
        Me.GroupBox2_confirm.Controls.Add(Me.Label1)
        Me.GroupBox2_confirm.Enabled = False
        Me.GroupBox2_confirm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2_confirm.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2_confirm.Location = New System.Drawing.Point(42, 48)
        Me.GroupBox2_confirm.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2_confirm.Name = "GroupBox2_confirm"
        Me.GroupBox2_confirm.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2_confirm.Size = New System.Drawing.Size(527, 168)
        Me.GroupBox2_confirm.TabIndex = 1
        Me.GroupBox2_confirm.TabStop = False
        Me.GroupBox2_confirm.Text = "ล้างข้อมูล"
        '
        'CheckBox3_Cash
        '
        Me.CheckBox3_Cash.AutoSize = True
        Me.CheckBox3_Cash.Location = New System.Drawing.Point(29, 118)
        Me.CheckBox3_Cash.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox3_Cash.Name = "CheckBox3_Cash"
        Me.CheckBox3_Cash.Size = New System.Drawing.Size(222, 20)
        Me.CheckBox3_Cash.TabIndex = 224
        Me.CheckBox3_Cash.Text = "2. ยืนยัน ล้างข้อมูลชำระเงินสด Cash"
        Me.CheckBox3_Cash.UseVisualStyleBackColor = True
        '
        'btn_confirm3_cash
        '
        Me.btn_confirm3_cash.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm3_cash.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_confirm3_cash.Appearance.Options.UseFont = True
        Me.btn_confirm3_cash.Appearance.Options.UseForeColor = True
        Me.btn_confirm3_cash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm3_cash.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_confirm3_cash.Location = New System.Drawing.Point(394, 112)
        Me.btn_confirm3_cash.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_confirm3_cash.Name = "btn_confirm3_cash"
        Me.btn_confirm3_cash.Size = New System.Drawing.Size(109, 31)
        Me.btn_confirm3_cash.TabIndex = 223
        Me.btn_confirm3_cash.Text = "3. ยืนยันลบ"
        '
        'CheckBox2_Credit
        '
        Me.CheckBox2_Credit.AutoSize = True
        Me.CheckBox2_Credit.Location = New System.Drawing.Point(29, 64)
        Me.CheckBox2_Credit.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox2_Credit.Name = "CheckBox2_Credit"
        Me.CheckBox2_Credit.Size = New System.Drawing.Size(228, 20)
        Me.CheckBox2_Credit.TabIndex = 221
        Me.CheckBox2_Credit.Text = "2. ยืนยัน ล้างข้อมูลระบบ Accountting"
        Me.CheckBox2_Credit.UseVisualStyleBackColor = True
        '
        'btn_confirm2_credit
        '
        Me.btn_confirm2_credit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm2_credit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_confirm2_credit.Appearance.Options.UseFont = True
        Me.btn_confirm2_credit.Appearance.Options.UseForeColor = True
        Me.btn_confirm2_credit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm2_credit.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_confirm2_credit.Location = New System.Drawing.Point(394, 65)
        Me.btn_confirm2_credit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_confirm2_credit.Name = "btn_confirm2_credit"
        Me.btn_confirm2_credit.Size = New System.Drawing.Size(109, 31)
        Me.btn_confirm2_credit.TabIndex = 220
        Me.btn_confirm2_credit.Text = "2. ยืนยันลบ"
        '
        'CheckBox1_material_steel
        '
        Me.CheckBox1_material_steel.AutoSize = True
        Me.CheckBox1_material_steel.Location = New System.Drawing.Point(29, 27)
        Me.CheckBox1_material_steel.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox1_material_steel.Name = "CheckBox1_material_steel"
        Me.CheckBox1_material_steel.Size = New System.Drawing.Size(239, 20)
        Me.CheckBox1_material_steel.TabIndex = 219
        Me.CheckBox1_material_steel.Text = "1. ยืนยัน ล้างข้อมูลระบบ Material steel"
        Me.CheckBox1_material_steel.UseVisualStyleBackColor = True
        '
        'btn_confirm1
        '
        Me.btn_confirm1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_confirm1.Appearance.Options.UseFont = True
        Me.btn_confirm1.Appearance.Options.UseForeColor = True
        Me.btn_confirm1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm1.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_confirm1.Location = New System.Drawing.Point(394, 21)
        Me.btn_confirm1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_confirm1.Name = "btn_confirm1"
        Me.btn_confirm1.Size = New System.Drawing.Size(109, 31)
        Me.btn_confirm1.TabIndex = 218
        Me.btn_confirm1.Text = "1. ยืนยันลบ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 82)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 14)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "ใบขอซื้อ ใบสั่งซื้อ ใบรับเข้า ใบแจ้งหน้นเจ้าหนี้  ใบชำระเครดิต"
        '
        'CheckBox1_comfirm
        '
        Me.CheckBox1_comfirm.AutoSize = True
        Me.CheckBox1_comfirm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1_comfirm.ForeColor = System.Drawing.Color.Red
        Me.CheckBox1_comfirm.Location = New System.Drawing.Point(28, 24)
        Me.CheckBox1_comfirm.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox1_comfirm.Name = "CheckBox1_comfirm"
        Me.CheckBox1_comfirm.Size = New System.Drawing.Size(184, 20)
        Me.CheckBox1_comfirm.TabIndex = 2
        Me.CheckBox1_comfirm.Text = "ต้องการล้างฐานข้อมูลในระบบ"
        Me.CheckBox1_comfirm.UseVisualStyleBackColor = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 367)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(623, 62)
        Me.PanelControl1.TabIndex = 3
        '
        'TabPane1
        '
        Me.TabPane1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.Appearance.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.AppearanceButton.Hovered.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.AppearanceButton.Normal.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.AppearanceButton.Pressed.Options.UseFont = True
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.Location = New System.Drawing.Point(0, 0)
        Me.TabPane1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(615, 334)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.Size = New System.Drawing.Size(615, 334)
        Me.TabPane1.TabIndex = 4
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "2.1 การตั่งค่าทั่วไป"
        Me.TabNavigationPage1.Controls.Add(Me.GroupBox1)
        Me.TabNavigationPage1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage1.ImageOptions.Image = My.Resources.Resources.technology_16x16
        Me.TabNavigationPage1.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage1.Size = New System.Drawing.Size(615, 310)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "2.2 ล้างลบข้อมูลในระบบ Material"
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl10)
        Me.TabNavigationPage2.Controls.Add(Me.GroupBox3)
        Me.TabNavigationPage2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage2.ImageOptions.Image = My.Resources.Resources.clear_16x161
        Me.TabNavigationPage2.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage2.Size = New System.Drawing.Size(615, 310)
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(53, 270)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(423, 16)
        Me.LabelControl10.TabIndex = 288
        Me.LabelControl10.Text = "** การลบล้างข้อมูลจะใช้ในกรณีที่ต้องการเริ่มระบบใหม่ (ไม่สามารถกู้คืนได้) **"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1_comfirm)
        Me.GroupBox3.Controls.Add(Me.GroupBox2_confirm)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(11, 13)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(592, 241)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ระบบ Material"
        '
        'GroupBox_tax
        '
        Me.GroupBox_tax.Controls.Add(Me.Label_tax_percent)
        Me.GroupBox_tax.Controls.Add(Me.txt_vat_percent)
        Me.GroupBox_tax.Controls.Add(Me.chk_vatType_include)
        Me.GroupBox_tax.Controls.Add(Me.Label_tax_type)
        Me.GroupBox_tax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_tax.Location = New System.Drawing.Point(14, 21)
        Me.GroupBox_tax.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_tax.Name = "GroupBox_tax"
        Me.GroupBox_tax.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_tax.Size = New System.Drawing.Size(242, 200)
        Me.GroupBox_tax.TabIndex = 4
        Me.GroupBox_tax.TabStop = False
        Me.GroupBox_tax.Text = "ภาษีมูลค่าเพิ่ม"
        '
        'Label_tax_percent
        '
        Me.Label_tax_percent.AutoSize = True
        Me.Label_tax_percent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tax_percent.Location = New System.Drawing.Point(25, 86)
        Me.Label_tax_percent.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_tax_percent.Name = "Label_tax_percent"
        Me.Label_tax_percent.Size = New System.Drawing.Size(88, 16)
        Me.Label_tax_percent.TabIndex = 3
        Me.Label_tax_percent.Text = "อัตราภาษี VAT"
        '
        'txt_vat_percent
        '
        Me.txt_vat_percent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vat_percent.Location = New System.Drawing.Point(120, 81)
        Me.txt_vat_percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_vat_percent.Name = "txt_vat_percent"
        Me.txt_vat_percent.Size = New System.Drawing.Size(69, 23)
        Me.txt_vat_percent.TabIndex = 2
        Me.txt_vat_percent.Text = "7 %"
        Me.txt_vat_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_vatType_include
        '
        Me.chk_vatType_include.Location = New System.Drawing.Point(29, 51)
        Me.chk_vatType_include.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chk_vatType_include.Name = "chk_vatType_include"
        Me.chk_vatType_include.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_vatType_include.Properties.Appearance.Options.UseFont = True
        Me.chk_vatType_include.Properties.Caption = "ราคาสินค้ารวมภาษีแล้ว"
        Me.chk_vatType_include.Size = New System.Drawing.Size(161, 20)
        Me.chk_vatType_include.TabIndex = 1
        '
        'Label_tax_type
        '
        Me.Label_tax_type.AutoSize = True
        Me.Label_tax_type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tax_type.ForeColor = System.Drawing.Color.Blue
        Me.Label_tax_type.Location = New System.Drawing.Point(25, 28)
        Me.Label_tax_type.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_tax_type.Name = "Label_tax_type"
        Me.Label_tax_type.Size = New System.Drawing.Size(127, 14)
        Me.Label_tax_type.TabIndex = 0
        Me.Label_tax_type.Text = "ค่าเริ่มต้นเมื่อสร้างบิลใหม่"
        '
        'GroupBox_pipe_factory
        '
        Me.GroupBox_pipe_factory.Controls.Add(Me.Label_pipe_phase2_sales_clear_note)
        Me.GroupBox_pipe_factory.Controls.Add(Me.btn_confirm_pipe_phase2_sales_clear)
        Me.GroupBox_pipe_factory.Controls.Add(Me.CheckBox_pipe_phase2_sales_clear)
        Me.GroupBox_pipe_factory.Controls.Add(Me.Label_pipe_production_clear_note)
        Me.GroupBox_pipe_factory.Controls.Add(Me.btn_confirm_pipe_production_clear)
        Me.GroupBox_pipe_factory.Controls.Add(Me.CheckBox_pipe_production_clear)
        Me.GroupBox_pipe_factory.Controls.Add(Me.Label_pipe_receive_clear_note)
        Me.GroupBox_pipe_factory.Controls.Add(Me.btn_confirm_pipe_receive_clear)
        Me.GroupBox_pipe_factory.Controls.Add(Me.CheckBox_pipe_receive_clear)
        Me.GroupBox_pipe_factory.Controls.Add(Me.CheckBox_pipe_factory_clear_confirm)
        Me.GroupBox_pipe_factory.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_pipe_factory.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_pipe_factory.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox_pipe_factory.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_pipe_factory.Name = "GroupBox_pipe_factory"
        Me.GroupBox_pipe_factory.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_pipe_factory.Size = New System.Drawing.Size(582, 270)
        Me.GroupBox_pipe_factory.TabIndex = 0
        Me.GroupBox_pipe_factory.TabStop = False
        Me.GroupBox_pipe_factory.Text = " ระบบ pipe factory"
        '
        'Label_pipe_phase2_sales_clear_note
        '
        Me.Label_pipe_phase2_sales_clear_note.AutoSize = True
        Me.Label_pipe_phase2_sales_clear_note.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pipe_phase2_sales_clear_note.ForeColor = System.Drawing.Color.Maroon
        Me.Label_pipe_phase2_sales_clear_note.Location = New System.Drawing.Point(54, 224)
        Me.Label_pipe_phase2_sales_clear_note.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_pipe_phase2_sales_clear_note.Name = "Label_pipe_phase2_sales_clear_note"
        Me.Label_pipe_phase2_sales_clear_note.Size = New System.Drawing.Size(336, 14)
        Me.Label_pipe_phase2_sales_clear_note.TabIndex = 232
        Me.Label_pipe_phase2_sales_clear_note.Text = "ล้างเอกสารขาย Phase 2: QT, IS, IV, ใบวางบิล และใบเสร็จรับเงิน"
        '
        'btn_confirm_pipe_phase2_sales_clear
        '
        Me.btn_confirm_pipe_phase2_sales_clear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm_pipe_phase2_sales_clear.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_confirm_pipe_phase2_sales_clear.Appearance.Options.UseFont = True
        Me.btn_confirm_pipe_phase2_sales_clear.Appearance.Options.UseForeColor = True
        Me.btn_confirm_pipe_phase2_sales_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm_pipe_phase2_sales_clear.Enabled = False
        Me.btn_confirm_pipe_phase2_sales_clear.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_confirm_pipe_phase2_sales_clear.Location = New System.Drawing.Point(391, 188)
        Me.btn_confirm_pipe_phase2_sales_clear.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_confirm_pipe_phase2_sales_clear.Name = "btn_confirm_pipe_phase2_sales_clear"
        Me.btn_confirm_pipe_phase2_sales_clear.Size = New System.Drawing.Size(179, 31)
        Me.btn_confirm_pipe_phase2_sales_clear.TabIndex = 231
        Me.btn_confirm_pipe_phase2_sales_clear.Text = "3. ยืนยันล้าง Phase 2"
        '
        'CheckBox_pipe_phase2_sales_clear
        '
        Me.CheckBox_pipe_phase2_sales_clear.AutoSize = True
        Me.CheckBox_pipe_phase2_sales_clear.Enabled = False
        Me.CheckBox_pipe_phase2_sales_clear.Location = New System.Drawing.Point(38, 195)
        Me.CheckBox_pipe_phase2_sales_clear.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_pipe_phase2_sales_clear.Name = "CheckBox_pipe_phase2_sales_clear"
        Me.CheckBox_pipe_phase2_sales_clear.Size = New System.Drawing.Size(201, 20)
        Me.CheckBox_pipe_phase2_sales_clear.TabIndex = 230
        Me.CheckBox_pipe_phase2_sales_clear.Text = "3. ยืนยัน ล้างข้อมูลขาย Phase 2"
        Me.CheckBox_pipe_phase2_sales_clear.UseVisualStyleBackColor = True
        '
        'Label_pipe_production_clear_note
        '
        Me.Label_pipe_production_clear_note.AutoSize = True
        Me.Label_pipe_production_clear_note.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pipe_production_clear_note.ForeColor = System.Drawing.Color.Maroon
        Me.Label_pipe_production_clear_note.Location = New System.Drawing.Point(54, 142)
        Me.Label_pipe_production_clear_note.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_pipe_production_clear_note.Name = "Label_pipe_production_clear_note"
        Me.Label_pipe_production_clear_note.Size = New System.Drawing.Size(393, 14)
        Me.Label_pipe_production_clear_note.TabIndex = 229
        Me.Label_pipe_production_clear_note.Text = "ล้างบิลออเดอร์ลูกค้า ใบสั่งผลิต รายการขั้นตอนผลิต และกระบวนการตัด/รีดหดท่อ"
        '
        'btn_confirm_pipe_production_clear
        '
        Me.btn_confirm_pipe_production_clear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm_pipe_production_clear.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_confirm_pipe_production_clear.Appearance.Options.UseFont = True
        Me.btn_confirm_pipe_production_clear.Appearance.Options.UseForeColor = True
        Me.btn_confirm_pipe_production_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm_pipe_production_clear.Enabled = False
        Me.btn_confirm_pipe_production_clear.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_confirm_pipe_production_clear.Location = New System.Drawing.Point(391, 106)
        Me.btn_confirm_pipe_production_clear.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_confirm_pipe_production_clear.Name = "btn_confirm_pipe_production_clear"
        Me.btn_confirm_pipe_production_clear.Size = New System.Drawing.Size(179, 31)
        Me.btn_confirm_pipe_production_clear.TabIndex = 228
        Me.btn_confirm_pipe_production_clear.Text = "2. ยืนยันล้างออเดอร์/ผลิต"
        '
        'CheckBox_pipe_production_clear
        '
        Me.CheckBox_pipe_production_clear.AutoSize = True
        Me.CheckBox_pipe_production_clear.Enabled = False
        Me.CheckBox_pipe_production_clear.Location = New System.Drawing.Point(38, 113)
        Me.CheckBox_pipe_production_clear.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_pipe_production_clear.Name = "CheckBox_pipe_production_clear"
        Me.CheckBox_pipe_production_clear.Size = New System.Drawing.Size(281, 20)
        Me.CheckBox_pipe_production_clear.TabIndex = 227
        Me.CheckBox_pipe_production_clear.Text = "2. ยืนยัน ล้างออเดอร์/ใบตัด/ใบรีด/ใบปรับสต็อก"
        Me.CheckBox_pipe_production_clear.UseVisualStyleBackColor = True
        '
        'Label_pipe_receive_clear_note
        '
        Me.Label_pipe_receive_clear_note.AutoSize = True
        Me.Label_pipe_receive_clear_note.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pipe_receive_clear_note.ForeColor = System.Drawing.Color.Maroon
        Me.Label_pipe_receive_clear_note.Location = New System.Drawing.Point(54, 89)
        Me.Label_pipe_receive_clear_note.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_pipe_receive_clear_note.Name = "Label_pipe_receive_clear_note"
        Me.Label_pipe_receive_clear_note.Size = New System.Drawing.Size(395, 14)
        Me.Label_pipe_receive_clear_note.TabIndex = 226
        Me.Label_pipe_receive_clear_note.Text = "ล้างหัวบิลรับเข้า/รายการสินค้า และข้อมูลสต็อกที่เกิดจากบิลรับเข้า Pipe Factory"
        '
        'btn_confirm_pipe_receive_clear
        '
        Me.btn_confirm_pipe_receive_clear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm_pipe_receive_clear.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_confirm_pipe_receive_clear.Appearance.Options.UseFont = True
        Me.btn_confirm_pipe_receive_clear.Appearance.Options.UseForeColor = True
        Me.btn_confirm_pipe_receive_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm_pipe_receive_clear.Enabled = False
        Me.btn_confirm_pipe_receive_clear.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_confirm_pipe_receive_clear.Location = New System.Drawing.Point(391, 53)
        Me.btn_confirm_pipe_receive_clear.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_confirm_pipe_receive_clear.Name = "btn_confirm_pipe_receive_clear"
        Me.btn_confirm_pipe_receive_clear.Size = New System.Drawing.Size(169, 31)
        Me.btn_confirm_pipe_receive_clear.TabIndex = 225
        Me.btn_confirm_pipe_receive_clear.Text = "1. ยืนยันล้างบิลรับเข้า"
        '
        'CheckBox_pipe_receive_clear
        '
        Me.CheckBox_pipe_receive_clear.AutoSize = True
        Me.CheckBox_pipe_receive_clear.Enabled = False
        Me.CheckBox_pipe_receive_clear.Location = New System.Drawing.Point(38, 60)
        Me.CheckBox_pipe_receive_clear.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_pipe_receive_clear.Name = "CheckBox_pipe_receive_clear"
        Me.CheckBox_pipe_receive_clear.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_pipe_receive_clear.TabIndex = 224
        Me.CheckBox_pipe_receive_clear.Text = "1. ยืนยัน ล้างบิลรับเข้า Pipe Factory"
        Me.CheckBox_pipe_receive_clear.UseVisualStyleBackColor = True
        '
        'CheckBox_pipe_factory_clear_confirm
        '
        Me.CheckBox_pipe_factory_clear_confirm.AutoSize = True
        Me.CheckBox_pipe_factory_clear_confirm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_pipe_factory_clear_confirm.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_pipe_factory_clear_confirm.Location = New System.Drawing.Point(22, 31)
        Me.CheckBox_pipe_factory_clear_confirm.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_pipe_factory_clear_confirm.Name = "CheckBox_pipe_factory_clear_confirm"
        Me.CheckBox_pipe_factory_clear_confirm.Size = New System.Drawing.Size(237, 20)
        Me.CheckBox_pipe_factory_clear_confirm.TabIndex = 223
        Me.CheckBox_pipe_factory_clear_confirm.Text = "ต้องการล้างข้อมูลในระบบ Pipe Factory"
        Me.CheckBox_pipe_factory_clear_confirm.UseVisualStyleBackColor = True
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage_General_settings
        Me.XtraTabControl2.Size = New System.Drawing.Size(623, 367)
        Me.XtraTabControl2.TabIndex = 5
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage_General_settings, Me.XtraTabPage_Material, Me.XtraTabPage_Pipe_factory})
        '
        'XtraTabPage_General_settings
        '
        Me.XtraTabPage_General_settings.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage_General_settings.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage_General_settings.Controls.Add(Me.GroupBox_tax)
        Me.XtraTabPage_General_settings.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.XtraTabPage_General_settings.Name = "XtraTabPage_General_settings"
        Me.XtraTabPage_General_settings.Size = New System.Drawing.Size(615, 334)
        Me.XtraTabPage_General_settings.Text = "1.ตั้งค่าทั่วไป"
        '
        'XtraTabPage_Material
        '
        Me.XtraTabPage_Material.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage_Material.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage_Material.Controls.Add(Me.TabPane1)
        Me.XtraTabPage_Material.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.XtraTabPage_Material.Name = "XtraTabPage_Material"
        Me.XtraTabPage_Material.Size = New System.Drawing.Size(615, 334)
        Me.XtraTabPage_Material.Text = "2.ระบบ Material"
        '
        'XtraTabPage_Pipe_factory
        '
        Me.XtraTabPage_Pipe_factory.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage_Pipe_factory.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage_Pipe_factory.Controls.Add(Me.TabPane2)
        Me.XtraTabPage_Pipe_factory.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.XtraTabPage_Pipe_factory.Name = "XtraTabPage_Pipe_factory"
        Me.XtraTabPage_Pipe_factory.Size = New System.Drawing.Size(615, 334)
        Me.XtraTabPage_Pipe_factory.Text = "3.ระบบ Pipe factory"
        '
        'TabPane2
        '
        Me.TabPane2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane2.Appearance.Options.UseFont = True
        Me.TabPane2.AppearanceButton.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane2.AppearanceButton.Hovered.Options.UseFont = True
        Me.TabPane2.AppearanceButton.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane2.AppearanceButton.Normal.Options.UseFont = True
        Me.TabPane2.AppearanceButton.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane2.AppearanceButton.Pressed.Options.UseFont = True
        Me.TabPane2.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane2.Controls.Add(Me.TabNavigationPage4)
        Me.TabPane2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane2.Location = New System.Drawing.Point(0, 0)
        Me.TabPane2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPane2.Name = "TabPane2"
        Me.TabPane2.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage3, Me.TabNavigationPage4})
        Me.TabPane2.RegularSize = New System.Drawing.Size(615, 334)
        Me.TabPane2.SelectedPage = Me.TabNavigationPage3
        Me.TabPane2.Size = New System.Drawing.Size(615, 334)
        Me.TabPane2.TabIndex = 5
        Me.TabPane2.Text = "TabPane2"
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "3.1 การตั่งค่าทั่วไป"
        Me.TabNavigationPage3.Controls.Add(Me.Group_general_pip_factory)
        Me.TabNavigationPage3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage3.ImageOptions.Image = My.Resources.Resources.technology_16x16
        Me.TabNavigationPage3.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage3.Size = New System.Drawing.Size(615, 310)
        '
        'Group_general_pip_factory
        '
        Me.Group_general_pip_factory.Controls.Add(Me.Label_pipe_process_mismatch_note)
        Me.Group_general_pip_factory.Controls.Add(Me.CheckBox_pipe_allow_process_mismatch)
        Me.Group_general_pip_factory.Controls.Add(Me.Label_pipe_negative_stock_note)
        Me.Group_general_pip_factory.Controls.Add(Me.CheckBox_pipe_allow_negative_stock)
        Me.Group_general_pip_factory.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_general_pip_factory.ForeColor = System.Drawing.Color.Blue
        Me.Group_general_pip_factory.Location = New System.Drawing.Point(19, 15)
        Me.Group_general_pip_factory.Name = "Group_general_pip_factory"
        Me.Group_general_pip_factory.Size = New System.Drawing.Size(484, 256)
        Me.Group_general_pip_factory.TabIndex = 0
        Me.Group_general_pip_factory.TabStop = False
        Me.Group_general_pip_factory.Text = "ตั้งค่าทั่วไป pip factory"
        '
        'Label_pipe_process_mismatch_note
        '
        Me.Label_pipe_process_mismatch_note.AutoSize = True
        Me.Label_pipe_process_mismatch_note.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pipe_process_mismatch_note.ForeColor = System.Drawing.Color.Maroon
        Me.Label_pipe_process_mismatch_note.Location = New System.Drawing.Point(27, 118)
        Me.Label_pipe_process_mismatch_note.Name = "Label_pipe_process_mismatch_note"
        Me.Label_pipe_process_mismatch_note.Size = New System.Drawing.Size(272, 14)
        Me.Label_pipe_process_mismatch_note.TabIndex = 3
        Me.Label_pipe_process_mismatch_note.Text = "ปิดไว้เพื่อป้องกันการบันทึกรายการที่ผิดกลุ่มกระบวนการ"
        '
        'CheckBox_pipe_allow_process_mismatch
        '
        Me.CheckBox_pipe_allow_process_mismatch.AutoSize = True
        Me.CheckBox_pipe_allow_process_mismatch.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_pipe_allow_process_mismatch.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox_pipe_allow_process_mismatch.Name = "CheckBox_pipe_allow_process_mismatch"
        Me.CheckBox_pipe_allow_process_mismatch.Size = New System.Drawing.Size(349, 20)
        Me.CheckBox_pipe_allow_process_mismatch.TabIndex = 2
        Me.CheckBox_pipe_allow_process_mismatch.Text = "อนุญาตให้บันทึกรายการ ใบออเดอร์ ที่ไม่ตรงกลุ่มกระบวนการ"
        Me.CheckBox_pipe_allow_process_mismatch.UseVisualStyleBackColor = True
        '
        'Label_pipe_negative_stock_note
        '
        Me.Label_pipe_negative_stock_note.AutoSize = True
        Me.Label_pipe_negative_stock_note.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pipe_negative_stock_note.ForeColor = System.Drawing.Color.Maroon
        Me.Label_pipe_negative_stock_note.Location = New System.Drawing.Point(27, 55)
        Me.Label_pipe_negative_stock_note.Name = "Label_pipe_negative_stock_note"
        Me.Label_pipe_negative_stock_note.Size = New System.Drawing.Size(271, 14)
        Me.Label_pipe_negative_stock_note.TabIndex = 1
        Me.Label_pipe_negative_stock_note.Text = "ปิดไว้เพื่อป้องกันการบันทึกใบตัด/ใบรีดเกินยอดคงเหลือ"
        '
        'CheckBox_pipe_allow_negative_stock
        '
        Me.CheckBox_pipe_allow_negative_stock.AutoSize = True
        Me.CheckBox_pipe_allow_negative_stock.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_pipe_allow_negative_stock.Location = New System.Drawing.Point(22, 29)
        Me.CheckBox_pipe_allow_negative_stock.Name = "CheckBox_pipe_allow_negative_stock"
        Me.CheckBox_pipe_allow_negative_stock.Size = New System.Drawing.Size(262, 20)
        Me.CheckBox_pipe_allow_negative_stock.TabIndex = 0
        Me.CheckBox_pipe_allow_negative_stock.Text = "อนุญาตให้สต็อกติดลบในระบบ Pipe Factory"
        Me.CheckBox_pipe_allow_negative_stock.UseVisualStyleBackColor = True
        '
        'TabNavigationPage4
        '
        Me.TabNavigationPage4.Caption = "3.2 ล้างลบข้อมูลในระบบ Pipe factory"
        Me.TabNavigationPage4.Controls.Add(Me.LabelControl11)
        Me.TabNavigationPage4.Controls.Add(Me.GroupBox_pipe_factory)
        Me.TabNavigationPage4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage4.ImageOptions.Image = My.Resources.Resources.clear_16x161
        Me.TabNavigationPage4.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage4.Size = New System.Drawing.Size(615, 310)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(81, 289)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(423, 16)
        Me.LabelControl11.TabIndex = 289
        Me.LabelControl11.Text = "** การลบล้างข้อมูลจะใช้ในกรณีที่ต้องการเริ่มระบบใหม่ (ไม่สามารถกู้คืนได้) **"
        '
        'frm_Programsetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 429)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frm_Programsetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ตั้งค่าโปรแกรม"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2_confirm.ResumeLayout(False)
        Me.GroupBox2_confirm.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.TabNavigationPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox_tax.ResumeLayout(False)
        Me.GroupBox_tax.PerformLayout()
        CType(Me.chk_vatType_include.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_pipe_factory.ResumeLayout(False)
        Me.GroupBox_pipe_factory.PerformLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage_General_settings.ResumeLayout(False)
        Me.XtraTabPage_Material.ResumeLayout(False)
        Me.XtraTabPage_Pipe_factory.ResumeLayout(False)
        CType(Me.TabPane2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane2.ResumeLayout(False)
        Me.TabNavigationPage3.ResumeLayout(False)
        Me.Group_general_pip_factory.ResumeLayout(False)
        Me.Group_general_pip_factory.PerformLayout()
        Me.TabNavigationPage4.ResumeLayout(False)
        Me.TabNavigationPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox2_confirm As GroupBox
    Friend WithEvents CheckBox1_comfirm As CheckBox
    Friend WithEvents CheckBox1_material_steel As CheckBox
    Friend WithEvents btn_confirm1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents txt_material_receiv_bill As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents txt_product_order_bill As TextBox
    Friend WithEvents txt_material_order_bill As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_product_delivery_bill As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckBox2_Credit As CheckBox
    Friend WithEvents btn_confirm2_credit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBox3_Cash As CheckBox
    Friend WithEvents btn_confirm3_cash As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox_pipe_factory As GroupBox
    Friend WithEvents Label_pipe_receive_clear_note As Label
    Friend WithEvents btn_confirm_pipe_receive_clear As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckBox_pipe_receive_clear As CheckBox
    Friend WithEvents CheckBox_pipe_factory_clear_confirm As CheckBox
    Friend WithEvents Label_pipe_production_clear_note As Label
    Friend WithEvents btn_confirm_pipe_production_clear As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckBox_pipe_production_clear As CheckBox
    Friend WithEvents Label_pipe_phase2_sales_clear_note As Label
    Friend WithEvents btn_confirm_pipe_phase2_sales_clear As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckBox_pipe_phase2_sales_clear As CheckBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox_tax As GroupBox
    Friend WithEvents Label_tax_percent As Label
    Friend WithEvents txt_vat_percent As TextBox
    Friend WithEvents chk_vatType_include As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label_tax_type As Label
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage_General_settings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage_Material As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage_Pipe_factory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPane2 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage4 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Group_general_pip_factory As GroupBox
    Friend WithEvents Label_pipe_process_mismatch_note As Label
    Friend WithEvents CheckBox_pipe_allow_process_mismatch As CheckBox
    Friend WithEvents Label_pipe_negative_stock_note As Label
    Friend WithEvents CheckBox_pipe_allow_negative_stock As CheckBox
End Class
