Partial Class frm_Save_Money
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Quotation_Save_Preview = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Txt_Bil_ID_Print = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Btn_Select_Cus = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Select_Book = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Bil_ID = New System.Windows.Forms.TextBox()
        Me.Btn_Select_Shop = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_CusName = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Combo_BookName = New System.Windows.Forms.ComboBox()
        Me.Lbl_Customer_Deler = New System.Windows.Forms.Label()
        Me.Combo_ShopName = New System.Windows.Forms.ComboBox()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Txt_Shop_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Shop_Add = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Lbl_Shop_ID = New System.Windows.Forms.Label()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Txt_Book_ID = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_BookName = New System.Windows.Forms.TextBox()
        Me.NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_CusAdd = New System.Windows.Forms.TextBox()
        Me.Txt_CusName = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lbl_Cus_ID = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.NavigationFrame2 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Lbl_EmRCV = New System.Windows.Forms.Label()
        Me.Combo_Approve = New System.Windows.Forms.ComboBox()
        Me.Combo_EmRCV = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_Remark_Bil = New System.Windows.Forms.TextBox()
        Me.Combo_EmCheck = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Txt_M_BankName = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Combo_M_BookName = New System.Windows.Forms.ComboBox()
        Me.Chk_Cash = New DevExpress.XtraEditors.CheckEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Txt_M_BookNumber = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Chk_Check_credit = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Oln = New DevExpress.XtraEditors.CheckEdit()
        Me.Lbl_M_BookNumber = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NavigationPage7 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Combo_Print_Bil_RCV = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.DropDownButton()
        Me.Lbl_Total_Qty = New System.Windows.Forms.Label()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.Lbl_Total_Price = New System.Windows.Forms.Label()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_AdRows = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_DeleteRows = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Combobox_Group = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Combobox_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Detail = New System.Windows.Forms.TextBox()
        Me.Btn_Select_Detail = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Group = New System.Windows.Forms.TextBox()
        Me.Btn_Select_Group = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Type_M = New System.Windows.Forms.TextBox()
        Me.Btn_Ad = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Txt_Price = New System.Windows.Forms.TextBox()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.Txt_Unit = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        Me.NavigationPage3.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.NavigationFrame2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame2.SuspendLayout()
        Me.NavigationPage4.SuspendLayout()
        Me.NavigationPage5.SuspendLayout()
        CType(Me.Chk_Cash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Check_credit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Oln.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Quotation_Save_Preview})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(264, 26)
        '
        'Btn_Quotation_Save_Preview
        '
        Me.Btn_Quotation_Save_Preview.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Quotation_Save_Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Quotation_Save_Preview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Quotation_Save_Preview.Name = "Btn_Quotation_Save_Preview"
        Me.Btn_Quotation_Save_Preview.Size = New System.Drawing.Size(263, 22)
        Me.Btn_Quotation_Save_Preview.Text = "ใบเสนอราคา (บันทึกและพิมพ์)"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.PanelControl5)
        Me.GroupControl1.Controls.Add(Me.SplitterControl1)
        Me.GroupControl1.Controls.Add(Me.PanelControl4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1174, 185)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "บันทึข้อมูล"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.Label23)
        Me.PanelControl5.Controls.Add(Me.Txt_Bil_ID_Print)
        Me.PanelControl5.Controls.Add(Me.Label2)
        Me.PanelControl5.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl5.Controls.Add(Me.Btn_Select_Cus)
        Me.PanelControl5.Controls.Add(Me.Label1)
        Me.PanelControl5.Controls.Add(Me.Btn_Select_Book)
        Me.PanelControl5.Controls.Add(Me.Txt_Bil_ID)
        Me.PanelControl5.Controls.Add(Me.Btn_Select_Shop)
        Me.PanelControl5.Controls.Add(Me.Label3)
        Me.PanelControl5.Controls.Add(Me.Combo_CusName)
        Me.PanelControl5.Controls.Add(Me.Label4)
        Me.PanelControl5.Controls.Add(Me.Combo_BookName)
        Me.PanelControl5.Controls.Add(Me.Lbl_Customer_Deler)
        Me.PanelControl5.Controls.Add(Me.Combo_ShopName)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(643, 158)
        Me.PanelControl5.TabIndex = 197
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(253, 39)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 18)
        Me.Label23.TabIndex = 194
        Me.Label23.Text = "เลขที่ตีพิมพ์"
        '
        'Txt_Bil_ID_Print
        '
        Me.Txt_Bil_ID_Print.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Bil_ID_Print.BackColor = System.Drawing.Color.White
        Me.Txt_Bil_ID_Print.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_ID_Print.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID_Print.Location = New System.Drawing.Point(341, 36)
        Me.Txt_Bil_ID_Print.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bil_ID_Print.Name = "Txt_Bil_ID_Print"
        Me.Txt_Bil_ID_Print.Size = New System.Drawing.Size(234, 26)
        Me.Txt_Bil_ID_Print.TabIndex = 195
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "เลขที่เอกสาร"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(95, 8)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(480, 26)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Btn_Select_Cus
        '
        Me.Btn_Select_Cus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Select_Cus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Cus.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Cus.Appearance.Options.UseFont = True
        Me.Btn_Select_Cus.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Cus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Cus.Location = New System.Drawing.Point(580, 126)
        Me.Btn_Select_Cus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Cus.Name = "Btn_Select_Cus"
        Me.Btn_Select_Cus.Size = New System.Drawing.Size(58, 24)
        Me.Btn_Select_Cus.TabIndex = 193
        Me.Btn_Select_Cus.Text = "เลือก"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "วันที่"
        '
        'Btn_Select_Book
        '
        Me.Btn_Select_Book.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Select_Book.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Book.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Book.Appearance.Options.UseFont = True
        Me.Btn_Select_Book.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Book.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Book.Location = New System.Drawing.Point(580, 96)
        Me.Btn_Select_Book.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Book.Name = "Btn_Select_Book"
        Me.Btn_Select_Book.Size = New System.Drawing.Size(58, 24)
        Me.Btn_Select_Book.TabIndex = 192
        Me.Btn_Select_Book.Text = "เลือก"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(95, 36)
        Me.Txt_Bil_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(154, 26)
        Me.Txt_Bil_ID.TabIndex = 28
        '
        'Btn_Select_Shop
        '
        Me.Btn_Select_Shop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Select_Shop.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Shop.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Shop.Appearance.Options.UseFont = True
        Me.Btn_Select_Shop.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Shop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Shop.Location = New System.Drawing.Point(580, 68)
        Me.Btn_Select_Shop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Shop.Name = "Btn_Select_Shop"
        Me.Btn_Select_Shop.Size = New System.Drawing.Size(58, 24)
        Me.Btn_Select_Shop.TabIndex = 191
        Me.Btn_Select_Shop.Text = "เลือก"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 18)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "ชื่อหน้าร้าน"
        '
        'Combo_CusName
        '
        Me.Combo_CusName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_CusName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_CusName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_CusName.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_CusName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_CusName.FormattingEnabled = True
        Me.Combo_CusName.Location = New System.Drawing.Point(95, 126)
        Me.Combo_CusName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_CusName.Name = "Combo_CusName"
        Me.Combo_CusName.Size = New System.Drawing.Size(480, 28)
        Me.Combo_CusName.TabIndex = 38
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 18)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "ชื่อสมุดบัญชี"
        '
        'Combo_BookName
        '
        Me.Combo_BookName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_BookName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_BookName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_BookName.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_BookName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_BookName.FormattingEnabled = True
        Me.Combo_BookName.Location = New System.Drawing.Point(95, 96)
        Me.Combo_BookName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_BookName.Name = "Combo_BookName"
        Me.Combo_BookName.Size = New System.Drawing.Size(480, 28)
        Me.Combo_BookName.TabIndex = 37
        '
        'Lbl_Customer_Deler
        '
        Me.Lbl_Customer_Deler.AutoSize = True
        Me.Lbl_Customer_Deler.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Customer_Deler.Location = New System.Drawing.Point(4, 129)
        Me.Lbl_Customer_Deler.Name = "Lbl_Customer_Deler"
        Me.Lbl_Customer_Deler.Size = New System.Drawing.Size(60, 18)
        Me.Lbl_Customer_Deler.TabIndex = 35
        Me.Lbl_Customer_Deler.Text = "ชื่อลูกค้า"
        '
        'Combo_ShopName
        '
        Me.Combo_ShopName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_ShopName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_ShopName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_ShopName.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_ShopName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_ShopName.FormattingEnabled = True
        Me.Combo_ShopName.Location = New System.Drawing.Point(95, 66)
        Me.Combo_ShopName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_ShopName.Name = "Combo_ShopName"
        Me.Combo_ShopName.Size = New System.Drawing.Size(480, 28)
        Me.Combo_ShopName.TabIndex = 36
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(645, 25)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 158)
        Me.SplitterControl1.TabIndex = 198
        Me.SplitterControl1.TabStop = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.NavigationFrame1)
        Me.PanelControl4.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl4.Location = New System.Drawing.Point(651, 25)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(521, 158)
        Me.PanelControl4.TabIndex = 196
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage1)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage2)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage3)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(2, 32)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2, Me.NavigationPage3})
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Me.NavigationFrame1.Size = New System.Drawing.Size(517, 124)
        Me.NavigationFrame1.TabIndex = 194
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "NavigationPage1"
        Me.NavigationPage1.Controls.Add(Me.Txt_Shop_Name)
        Me.NavigationPage1.Controls.Add(Me.Txt_Shop_Add)
        Me.NavigationPage1.Controls.Add(Me.Label12)
        Me.NavigationPage1.Controls.Add(Me.Label6)
        Me.NavigationPage1.Controls.Add(Me.Lbl_Shop_ID)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(517, 124)
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(136, 7)
        Me.Txt_Shop_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.ReadOnly = True
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(361, 26)
        Me.Txt_Shop_Name.TabIndex = 43
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Add.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Shop_Add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Add.Location = New System.Drawing.Point(66, 41)
        Me.Txt_Shop_Add.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Add.Multiline = True
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.ReadOnly = True
        Me.Txt_Shop_Add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Shop_Add.Size = New System.Drawing.Size(431, 64)
        Me.Txt_Shop_Add.TabIndex = 42
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 18)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "ที่อยู่"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 18)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "ชื่อร้าน"
        '
        'Lbl_Shop_ID
        '
        Me.Lbl_Shop_ID.AutoSize = True
        Me.Lbl_Shop_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_ID.Location = New System.Drawing.Point(55, 13)
        Me.Lbl_Shop_ID.Name = "Lbl_Shop_ID"
        Me.Lbl_Shop_ID.Size = New System.Drawing.Size(14, 16)
        Me.Lbl_Shop_ID.TabIndex = 39
        Me.Lbl_Shop_ID.Text = "-"
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "NavigationPage2"
        Me.NavigationPage2.Controls.Add(Me.Txt_Book_ID)
        Me.NavigationPage2.Controls.Add(Me.Label14)
        Me.NavigationPage2.Controls.Add(Me.Label13)
        Me.NavigationPage2.Controls.Add(Me.Txt_BookName)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(517, 124)
        '
        'Txt_Book_ID
        '
        Me.Txt_Book_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Book_ID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Book_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID.Location = New System.Drawing.Point(71, 7)
        Me.Txt_Book_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_ID.Name = "Txt_Book_ID"
        Me.Txt_Book_ID.ReadOnly = True
        Me.Txt_Book_ID.Size = New System.Drawing.Size(367, 26)
        Me.Txt_Book_ID.TabIndex = 49
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 18)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "ชื่อบัญชี"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 18)
        Me.Label13.TabIndex = 46
        Me.Label13.Text = "เลขบัญชี"
        '
        'Txt_BookName
        '
        Me.Txt_BookName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_BookName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_BookName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_BookName.Location = New System.Drawing.Point(71, 36)
        Me.Txt_BookName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_BookName.Name = "Txt_BookName"
        Me.Txt_BookName.ReadOnly = True
        Me.Txt_BookName.Size = New System.Drawing.Size(367, 26)
        Me.Txt_BookName.TabIndex = 45
        '
        'NavigationPage3
        '
        Me.NavigationPage3.Caption = "NavigationPage3"
        Me.NavigationPage3.Controls.Add(Me.PanelControl6)
        Me.NavigationPage3.Controls.Add(Me.GroupBox1)
        Me.NavigationPage3.Name = "NavigationPage3"
        Me.NavigationPage3.Size = New System.Drawing.Size(517, 124)
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.Txt_CusAdd)
        Me.PanelControl6.Controls.Add(Me.Txt_CusName)
        Me.PanelControl6.Controls.Add(Me.Label11)
        Me.PanelControl6.Controls.Add(Me.Label5)
        Me.PanelControl6.Controls.Add(Me.Lbl_Cus_ID)
        Me.PanelControl6.Controls.Add(Me.Label15)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(388, 124)
        Me.PanelControl6.TabIndex = 194
        '
        'Txt_CusAdd
        '
        Me.Txt_CusAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_CusAdd.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_CusAdd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CusAdd.Location = New System.Drawing.Point(47, 41)
        Me.Txt_CusAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_CusAdd.Multiline = True
        Me.Txt_CusAdd.Name = "Txt_CusAdd"
        Me.Txt_CusAdd.ReadOnly = True
        Me.Txt_CusAdd.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_CusAdd.Size = New System.Drawing.Size(336, 74)
        Me.Txt_CusAdd.TabIndex = 44
        '
        'Txt_CusName
        '
        Me.Txt_CusName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_CusName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_CusName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CusName.Location = New System.Drawing.Point(135, 9)
        Me.Txt_CusName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_CusName.Name = "Txt_CusName"
        Me.Txt_CusName.ReadOnly = True
        Me.Txt_CusName.Size = New System.Drawing.Size(248, 26)
        Me.Txt_CusName.TabIndex = 50
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 18)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "ที่อยู่"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(103, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 18)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "ชื่อ"
        '
        'Lbl_Cus_ID
        '
        Me.Lbl_Cus_ID.AutoSize = True
        Me.Lbl_Cus_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_ID.Location = New System.Drawing.Point(39, 14)
        Me.Lbl_Cus_ID.Name = "Lbl_Cus_ID"
        Me.Lbl_Cus_ID.Size = New System.Drawing.Size(14, 16)
        Me.Lbl_Cus_ID.TabIndex = 41
        Me.Lbl_Cus_ID.Text = "-"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 18)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "รหัส"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(388, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 124)
        Me.GroupBox1.TabIndex = 206
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ภาพ QR  สแกนรับโอน"
        Me.GroupBox1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(123, 102)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(517, 30)
        Me.TableLayoutPanel2.TabIndex = 195
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton2.ImageOptions.Image = My.Resources.Resources.financial_16x16
        Me.SimpleButton2.Location = New System.Drawing.Point(175, 3)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(166, 24)
        Me.SimpleButton2.TabIndex = 196
        Me.SimpleButton2.Text = "สมุดบัญชี"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton3.ImageOptions.Image = My.Resources.Resources.customeremployees_16x16
        Me.SimpleButton3.Location = New System.Drawing.Point(347, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(167, 24)
        Me.SimpleButton3.TabIndex = 197
        Me.SimpleButton3.Text = "เจ้าหนี้-ลูกหนี้"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton1.ImageOptions.Image = My.Resources.Resources.home_16x16
        Me.SimpleButton1.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(166, 24)
        Me.SimpleButton1.TabIndex = 195
        Me.SimpleButton1.Text = "หน้าร้าน"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl8)
        Me.PanelControl1.Controls.Add(Me.SplitterControl2)
        Me.PanelControl1.Controls.Add(Me.PanelControl7)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 492)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1174, 178)
        Me.PanelControl1.TabIndex = 2
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.NavigationFrame2)
        Me.PanelControl8.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl8.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(643, 174)
        Me.PanelControl8.TabIndex = 52
        '
        'NavigationFrame2
        '
        Me.NavigationFrame2.Controls.Add(Me.NavigationPage4)
        Me.NavigationFrame2.Controls.Add(Me.NavigationPage5)
        Me.NavigationFrame2.Controls.Add(Me.NavigationPage7)
        Me.NavigationFrame2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame2.Location = New System.Drawing.Point(2, 32)
        Me.NavigationFrame2.Name = "NavigationFrame2"
        Me.NavigationFrame2.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage4, Me.NavigationPage5, Me.NavigationPage7})
        Me.NavigationFrame2.SelectedPage = Me.NavigationPage5
        Me.NavigationFrame2.Size = New System.Drawing.Size(639, 140)
        Me.NavigationFrame2.TabIndex = 0
        Me.NavigationFrame2.Text = "NavigationFrame2"
        '
        'NavigationPage4
        '
        Me.NavigationPage4.Caption = "NavigationPage4"
        Me.NavigationPage4.Controls.Add(Me.Lbl_EmRCV)
        Me.NavigationPage4.Controls.Add(Me.Combo_Approve)
        Me.NavigationPage4.Controls.Add(Me.Combo_EmRCV)
        Me.NavigationPage4.Controls.Add(Me.Label10)
        Me.NavigationPage4.Controls.Add(Me.Txt_Remark_Bil)
        Me.NavigationPage4.Controls.Add(Me.Combo_EmCheck)
        Me.NavigationPage4.Controls.Add(Me.Label16)
        Me.NavigationPage4.Controls.Add(Me.Label8)
        Me.NavigationPage4.Name = "NavigationPage4"
        Me.NavigationPage4.Size = New System.Drawing.Size(639, 140)
        '
        'Lbl_EmRCV
        '
        Me.Lbl_EmRCV.AutoSize = True
        Me.Lbl_EmRCV.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EmRCV.Location = New System.Drawing.Point(11, 13)
        Me.Lbl_EmRCV.Name = "Lbl_EmRCV"
        Me.Lbl_EmRCV.Size = New System.Drawing.Size(53, 18)
        Me.Lbl_EmRCV.TabIndex = 45
        Me.Lbl_EmRCV.Text = "ผู้รับเงิน"
        '
        'Combo_Approve
        '
        Me.Combo_Approve.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Approve.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_Approve.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Approve.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_Approve.FormattingEnabled = True
        Me.Combo_Approve.Location = New System.Drawing.Point(86, 72)
        Me.Combo_Approve.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Approve.Name = "Combo_Approve"
        Me.Combo_Approve.Size = New System.Drawing.Size(537, 26)
        Me.Combo_Approve.TabIndex = 50
        '
        'Combo_EmRCV
        '
        Me.Combo_EmRCV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_EmRCV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_EmRCV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EmRCV.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_EmRCV.FormattingEnabled = True
        Me.Combo_EmRCV.Location = New System.Drawing.Point(86, 10)
        Me.Combo_EmRCV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_EmRCV.Name = "Combo_EmRCV"
        Me.Combo_EmRCV.Size = New System.Drawing.Size(537, 26)
        Me.Combo_EmRCV.TabIndex = 46
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 18)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "ผู้ตรวจ"
        '
        'Txt_Remark_Bil
        '
        Me.Txt_Remark_Bil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Remark_Bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark_Bil.Location = New System.Drawing.Point(86, 102)
        Me.Txt_Remark_Bil.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Remark_Bil.Name = "Txt_Remark_Bil"
        Me.Txt_Remark_Bil.Size = New System.Drawing.Size(537, 26)
        Me.Txt_Remark_Bil.TabIndex = 44
        '
        'Combo_EmCheck
        '
        Me.Combo_EmCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_EmCheck.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_EmCheck.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EmCheck.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_EmCheck.FormattingEnabled = True
        Me.Combo_EmCheck.Location = New System.Drawing.Point(86, 41)
        Me.Combo_EmCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_EmCheck.Name = "Combo_EmCheck"
        Me.Combo_EmCheck.Size = New System.Drawing.Size(537, 26)
        Me.Combo_EmCheck.TabIndex = 48
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 18)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "ผู้อนุมัติ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 18)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "หมายเหตุ"
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Caption = "NavigationPage5"
        Me.NavigationPage5.Controls.Add(Me.Txt_M_BankName)
        Me.NavigationPage5.Controls.Add(Me.Label17)
        Me.NavigationPage5.Controls.Add(Me.Combo_M_BookName)
        Me.NavigationPage5.Controls.Add(Me.Chk_Cash)
        Me.NavigationPage5.Controls.Add(Me.Label18)
        Me.NavigationPage5.Controls.Add(Me.Txt_M_BookNumber)
        Me.NavigationPage5.Controls.Add(Me.Label20)
        Me.NavigationPage5.Controls.Add(Me.Chk_Check_credit)
        Me.NavigationPage5.Controls.Add(Me.Chk_Oln)
        Me.NavigationPage5.Controls.Add(Me.Lbl_M_BookNumber)
        Me.NavigationPage5.Controls.Add(Me.DateTimePicker2)
        Me.NavigationPage5.Controls.Add(Me.Label19)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.Size = New System.Drawing.Size(639, 140)
        '
        'Txt_M_BankName
        '
        Me.Txt_M_BankName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_M_BankName.Enabled = False
        Me.Txt_M_BankName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_M_BankName.Location = New System.Drawing.Point(76, 101)
        Me.Txt_M_BankName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_M_BankName.Name = "Txt_M_BankName"
        Me.Txt_M_BankName.Size = New System.Drawing.Size(549, 26)
        Me.Txt_M_BankName.TabIndex = 200
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 18)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "ชำระโดย"
        '
        'Combo_M_BookName
        '
        Me.Combo_M_BookName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_M_BookName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_M_BookName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_M_BookName.Enabled = False
        Me.Combo_M_BookName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_M_BookName.FormattingEnabled = True
        Me.Combo_M_BookName.Location = New System.Drawing.Point(76, 39)
        Me.Combo_M_BookName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_M_BookName.Name = "Combo_M_BookName"
        Me.Combo_M_BookName.Size = New System.Drawing.Size(549, 28)
        Me.Combo_M_BookName.TabIndex = 199
        '
        'Chk_Cash
        '
        Me.Chk_Cash.AutoSizeInLayoutControl = True
        Me.Chk_Cash.EditValue = True
        Me.Chk_Cash.Location = New System.Drawing.Point(78, 10)
        Me.Chk_Cash.Name = "Chk_Cash"
        Me.Chk_Cash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Cash.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Cash.Properties.Appearance.Options.UseFont = True
        Me.Chk_Cash.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Cash.Properties.Caption = "เงินสด"
        Me.Chk_Cash.Size = New System.Drawing.Size(81, 20)
        Me.Chk_Cash.TabIndex = 47
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(51, 16)
        Me.Label18.TabIndex = 198
        Me.Label18.Text = "ชื่อบัญชี"
        '
        'Txt_M_BookNumber
        '
        Me.Txt_M_BookNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_M_BookNumber.Enabled = False
        Me.Txt_M_BookNumber.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_M_BookNumber.Location = New System.Drawing.Point(76, 71)
        Me.Txt_M_BookNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_M_BookNumber.Name = "Txt_M_BookNumber"
        Me.Txt_M_BookNumber.Size = New System.Drawing.Size(312, 26)
        Me.Txt_M_BookNumber.TabIndex = 46
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 16)
        Me.Label20.TabIndex = 197
        Me.Label20.Text = "ธนาคาร"
        '
        'Chk_Check_credit
        '
        Me.Chk_Check_credit.AutoSizeInLayoutControl = True
        Me.Chk_Check_credit.Location = New System.Drawing.Point(276, 10)
        Me.Chk_Check_credit.Name = "Chk_Check_credit"
        Me.Chk_Check_credit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Check_credit.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Chk_Check_credit.Properties.Appearance.Options.UseFont = True
        Me.Chk_Check_credit.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Check_credit.Properties.Caption = "เครดิต/ค้างชำระ"
        Me.Chk_Check_credit.Size = New System.Drawing.Size(153, 20)
        Me.Chk_Check_credit.TabIndex = 48
        '
        'Chk_Oln
        '
        Me.Chk_Oln.AutoSizeInLayoutControl = True
        Me.Chk_Oln.Location = New System.Drawing.Point(164, 10)
        Me.Chk_Oln.Name = "Chk_Oln"
        Me.Chk_Oln.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Oln.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Oln.Properties.Appearance.Options.UseFont = True
        Me.Chk_Oln.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Oln.Properties.Caption = "เงินโอน"
        Me.Chk_Oln.Size = New System.Drawing.Size(81, 20)
        Me.Chk_Oln.TabIndex = 196
        '
        'Lbl_M_BookNumber
        '
        Me.Lbl_M_BookNumber.AutoSize = True
        Me.Lbl_M_BookNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_M_BookNumber.Location = New System.Drawing.Point(13, 76)
        Me.Lbl_M_BookNumber.Name = "Lbl_M_BookNumber"
        Me.Lbl_M_BookNumber.Size = New System.Drawing.Size(57, 16)
        Me.Lbl_M_BookNumber.TabIndex = 49
        Me.Lbl_M_BookNumber.Text = "เช็คเลขที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(437, 71)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(188, 26)
        Me.DateTimePicker2.TabIndex = 194
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(394, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 18)
        Me.Label19.TabIndex = 195
        Me.Label19.Text = "วันที่"
        '
        'NavigationPage7
        '
        Me.NavigationPage7.Caption = "NavigationPage7"
        Me.NavigationPage7.Controls.Add(Me.GroupBox2)
        Me.NavigationPage7.Controls.Add(Me.Label22)
        Me.NavigationPage7.Controls.Add(Me.Label21)
        Me.NavigationPage7.Controls.Add(Me.Combo_Print_Bil_RCV)
        Me.NavigationPage7.Name = "NavigationPage7"
        Me.NavigationPage7.Size = New System.Drawing.Size(639, 140)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(432, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(207, 140)
        Me.GroupBox2.TabIndex = 207
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ภาพ หัวบิลเอกสาร"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(201, 118)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(11, 61)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 18)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "พิมพ์หัวบิล"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(113, 18)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "รูปแบบบิลเอกสาร"
        '
        'Combo_Print_Bil_RCV
        '
        Me.Combo_Print_Bil_RCV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_Print_Bil_RCV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Print_Bil_RCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Print_Bil_RCV.FormattingEnabled = True
        Me.Combo_Print_Bil_RCV.Items.AddRange(New Object() {"ใบสำคัญรับ-จ่าย", "ใบเสร็จรับเงิน", "Label80mm", "ไม่พิมพ์บิล"})
        Me.Combo_Print_Bil_RCV.Location = New System.Drawing.Point(99, 58)
        Me.Combo_Print_Bil_RCV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Print_Bil_RCV.Name = "Combo_Print_Bil_RCV"
        Me.Combo_Print_Bil_RCV.Size = New System.Drawing.Size(186, 26)
        Me.Combo_Print_Bil_RCV.TabIndex = 37
        Me.Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Controls.Add(Me.SimpleButton4, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.SimpleButton5, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.SimpleButton6, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(639, 30)
        Me.TableLayoutPanel3.TabIndex = 196
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton4.ImageOptions.Image = My.Resources.Resources.home_16x161
        Me.SimpleButton4.Location = New System.Drawing.Point(216, 3)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(207, 24)
        Me.SimpleButton4.TabIndex = 196
        Me.SimpleButton4.Text = "ข้อมูลช่องทางชำระ"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton5.ImageOptions.Image = My.Resources.Resources.print_16x16
        Me.SimpleButton5.Location = New System.Drawing.Point(429, 3)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(207, 24)
        Me.SimpleButton5.TabIndex = 197
        Me.SimpleButton5.Text = "รูปแบบบิลเอกสาร"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton6.ImageOptions.Image = My.Resources.Resources.customer_16x16
        Me.SimpleButton6.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(207, 24)
        Me.SimpleButton6.TabIndex = 195
        Me.SimpleButton6.Text = "ข้อมูลทั่วไป"
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl2.Location = New System.Drawing.Point(645, 2)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(6, 174)
        Me.SplitterControl2.TabIndex = 51
        Me.SplitterControl2.TabStop = False
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.Btn_Save)
        Me.PanelControl7.Controls.Add(Me.Lbl_Total_Qty)
        Me.PanelControl7.Controls.Add(Me.Txt_Total_Qty)
        Me.PanelControl7.Controls.Add(Me.Lbl_Total_Price)
        Me.PanelControl7.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl7.Location = New System.Drawing.Point(651, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(521, 174)
        Me.PanelControl7.TabIndex = 50
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.export_32x32
        Me.Btn_Save.Location = New System.Drawing.Point(258, 91)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(255, 49)
        Me.Btn_Save.TabIndex = 50
        Me.Btn_Save.Text = "บันทึกข้อมูล(รายรับ)"
        '
        'Lbl_Total_Qty
        '
        Me.Lbl_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Total_Qty.AutoSize = True
        Me.Lbl_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Qty.Location = New System.Drawing.Point(254, 18)
        Me.Lbl_Total_Qty.Name = "Lbl_Total_Qty"
        Me.Lbl_Total_Qty.Size = New System.Drawing.Size(70, 18)
        Me.Lbl_Total_Qty.TabIndex = 39
        Me.Lbl_Total_Qty.Text = "รวมจำนวน"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(335, 13)
        Me.Txt_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(178, 26)
        Me.Txt_Total_Qty.TabIndex = 40
        Me.Txt_Total_Qty.Text = "0.00"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Total_Price
        '
        Me.Lbl_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Total_Price.AutoSize = True
        Me.Lbl_Total_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Price.Location = New System.Drawing.Point(239, 45)
        Me.Lbl_Total_Price.Name = "Lbl_Total_Price"
        Me.Lbl_Total_Price.Size = New System.Drawing.Size(87, 18)
        Me.Lbl_Total_Price.TabIndex = 41
        Me.Lbl_Total_Price.Text = "รวมราคาสุทธิ"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.Location = New System.Drawing.Point(335, 43)
        Me.Txt_Total_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New System.Drawing.Size(178, 26)
        Me.Txt_Total_Price.TabIndex = 42
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.DataGridView1)
        Me.GroupControl2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 185)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1174, 307)
        Me.GroupControl2.TabIndex = 123
        Me.GroupControl2.Text = "ตารางข้อมูล"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_AdRows, Me.Column_DeleteRows, Me.Column2, Me.Combobox_Group, Me.Column1, Me.Column3, Me.Column4, Me.Combobox_Unit, Me.Column5, Me.Column6, Me.Column7})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(2, 57)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1170, 248)
        Me.DataGridView1.TabIndex = 119
        '
        'Column_AdRows
        '
        Me.Column_AdRows.FillWeight = 50.0!
        Me.Column_AdRows.HeaderText = "เพิ่ม"
        Me.Column_AdRows.Name = "Column_AdRows"
        Me.Column_AdRows.Text = "+"
        Me.Column_AdRows.UseColumnTextForButtonValue = True
        '
        'Column_DeleteRows
        '
        Me.Column_DeleteRows.FillWeight = 50.0!
        Me.Column_DeleteRows.HeaderText = "ลบ"
        Me.Column_DeleteRows.Name = "Column_DeleteRows"
        Me.Column_DeleteRows.Text = "-"
        Me.Column_DeleteRows.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 60.0!
        Me.Column2.HeaderText = "ลำดับ"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Combobox_Group
        '
        Me.Combobox_Group.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Combobox_Group.FillWeight = 250.0!
        Me.Combobox_Group.HeaderText = "กลุ่มประเภท"
        Me.Combobox_Group.Name = "Combobox_Group"
        Me.Combobox_Group.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Combobox_Group.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        Me.Column1.FillWeight = 140.0!
        Me.Column1.HeaderText = "เลขที่บิล"
        Me.Column1.Name = "Column1"
        '
        'Column3
        '
        Me.Column3.FillWeight = 300.0!
        Me.Column3.HeaderText = "รายการ"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "จำนวน"
        Me.Column4.Name = "Column4"
        '
        'Combobox_Unit
        '
        Me.Combobox_Unit.FillWeight = 120.0!
        Me.Combobox_Unit.HeaderText = "หน่วยนับ"
        Me.Combobox_Unit.Name = "Combobox_Unit"
        Me.Combobox_Unit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column5
        '
        Me.Column5.FillWeight = 120.0!
        Me.Column5.HeaderText = "ราคา/หน่วย"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.FillWeight = 120.0!
        Me.Column6.HeaderText = "รวมราคา"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.FillWeight = 200.0!
        Me.Column7.HeaderText = "หมายเหตุ"
        Me.Column7.Name = "Column7"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.812766!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.3861!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.64865!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.563706!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.799228!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.799228!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.59459!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.257604!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelControl3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelControl2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Type_M, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Ad, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Remark, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Price, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Qty, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Unit, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1170, 32)
        Me.TableLayoutPanel1.TabIndex = 123
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Txt_Detail)
        Me.PanelControl3.Controls.Add(Me.Btn_Select_Detail)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(332, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(329, 25)
        Me.PanelControl3.TabIndex = 194
        '
        'Txt_Detail
        '
        Me.Txt_Detail.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Detail.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Detail.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Detail.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Detail.Location = New System.Drawing.Point(2, 2)
        Me.Txt_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Detail.Name = "Txt_Detail"
        Me.Txt_Detail.Size = New System.Drawing.Size(303, 27)
        Me.Txt_Detail.TabIndex = 40
        Me.Txt_Detail.Text = "รายการ"
        '
        'Btn_Select_Detail
        '
        Me.Btn_Select_Detail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Detail.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Detail.Appearance.Options.UseFont = True
        Me.Btn_Select_Detail.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Detail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Detail.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_Select_Detail.ImageOptions.Image = My.Resources.Resources.search_16x16
        Me.Btn_Select_Detail.Location = New System.Drawing.Point(305, 2)
        Me.Btn_Select_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Detail.Name = "Btn_Select_Detail"
        Me.Btn_Select_Detail.Size = New System.Drawing.Size(22, 21)
        Me.Btn_Select_Detail.TabIndex = 195
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Txt_Group)
        Me.PanelControl2.Controls.Add(Me.Btn_Select_Group)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(94, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(232, 26)
        Me.PanelControl2.TabIndex = 195
        '
        'Txt_Group
        '
        Me.Txt_Group.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Group.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Group.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Group.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Group.Location = New System.Drawing.Point(2, 2)
        Me.Txt_Group.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Group.Name = "Txt_Group"
        Me.Txt_Group.Size = New System.Drawing.Size(206, 27)
        Me.Txt_Group.TabIndex = 39
        Me.Txt_Group.Text = "กลุ่มประเภท"
        '
        'Btn_Select_Group
        '
        Me.Btn_Select_Group.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Group.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Group.Appearance.Options.UseFont = True
        Me.Btn_Select_Group.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Group.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Group.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_Select_Group.ImageOptions.Image = My.Resources.Resources.search_16x16
        Me.Btn_Select_Group.Location = New System.Drawing.Point(208, 2)
        Me.Btn_Select_Group.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Group.Name = "Btn_Select_Group"
        Me.Btn_Select_Group.Size = New System.Drawing.Size(22, 22)
        Me.Btn_Select_Group.TabIndex = 194
        '
        'Txt_Type_M
        '
        Me.Txt_Type_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Type_M.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Type_M.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Type_M.Location = New System.Drawing.Point(3, 3)
        Me.Txt_Type_M.Name = "Txt_Type_M"
        Me.Txt_Type_M.Size = New System.Drawing.Size(85, 23)
        Me.Txt_Type_M.TabIndex = 42
        Me.Txt_Type_M.Text = "บันทึกรายรับ"
        Me.Txt_Type_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Ad
        '
        Me.Btn_Ad.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad.Appearance.Options.UseFont = True
        Me.Btn_Ad.Appearance.Options.UseForeColor = True
        Me.Btn_Ad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Ad.ImageOptions.Image = My.Resources.Resources.drilldown_16x16
        Me.Btn_Ad.Location = New System.Drawing.Point(1095, 4)
        Me.Btn_Ad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Ad.Name = "Btn_Ad"
        Me.Btn_Ad.Size = New System.Drawing.Size(72, 24)
        Me.Btn_Ad.TabIndex = 188
        Me.Btn_Ad.Text = "+ เพิ่ม"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Remark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Remark.Location = New System.Drawing.Point(925, 4)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(164, 27)
        Me.Txt_Remark.TabIndex = 44
        Me.Txt_Remark.Text = "หมายเหตุ"
        '
        'Txt_Price
        '
        Me.Txt_Price.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Price.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price.Location = New System.Drawing.Point(834, 4)
        Me.Txt_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New System.Drawing.Size(85, 27)
        Me.Txt_Price.TabIndex = 43
        Me.Txt_Price.Text = "0.00"
        Me.Txt_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Qty
        '
        Me.Txt_Qty.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty.Location = New System.Drawing.Point(667, 4)
        Me.Txt_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(70, 27)
        Me.Txt_Qty.TabIndex = 41
        Me.Txt_Qty.Text = "1.00"
        Me.Txt_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Unit
        '
        Me.Txt_Unit.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Unit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Unit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Unit.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Unit.Location = New System.Drawing.Point(743, 4)
        Me.Txt_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Unit.Name = "Txt_Unit"
        Me.Txt_Unit.Size = New System.Drawing.Size(85, 27)
        Me.Txt_Unit.TabIndex = 42
        Me.Txt_Unit.Text = "หน่วยนับ"
        Me.Txt_Unit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_Save_Money
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1174, 670)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frm_Save_Money"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บันทึกข้อมูล"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.NavigationPage1.PerformLayout()
        Me.NavigationPage2.ResumeLayout(False)
        Me.NavigationPage2.PerformLayout()
        Me.NavigationPage3.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.NavigationFrame2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame2.ResumeLayout(False)
        Me.NavigationPage4.ResumeLayout(False)
        Me.NavigationPage4.PerformLayout()
        Me.NavigationPage5.ResumeLayout(False)
        Me.NavigationPage5.PerformLayout()
        CType(Me.Chk_Cash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Check_credit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Oln.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage7.ResumeLayout(False)
        Me.NavigationPage7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
