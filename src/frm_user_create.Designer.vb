Partial Class frm_user_create
    Inherits DevExpress.XtraEditors.XtraForm

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับ Windows Form Designer
    'สามารถแก้ไขมันได้โดยใช้ Windows Form Designer  
    'ห้ามแก้ไขโดยใช้ตัวแก้ไขโค้ด
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_user_create))
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txt_Username = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Shop_ID = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Remark = New System.Windows.Forms.TextBox()
        Me.txt_Last_name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_first_name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbl_em_id = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_user_id = New DevExpress.XtraEditors.LabelControl()
        Me.txt_password = New System.Windows.Forms.TextBox()
        Me.Lbl_Firt_name_old = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Last_name_old = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Emproyee_Name = New DevExpress.XtraEditors.ButtonEdit()
        Me.Combo_manage = New System.Windows.Forms.ComboBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Brodt_Master_CEO = New System.Windows.Forms.ComboBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Classified = New System.Windows.Forms.ComboBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_supervisor = New System.Windows.Forms.ComboBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_category_division = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Userid_line = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Register_Line = New System.Windows.Forms.LinkLabel()
        Me.Txt_Token_Line = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView_permission = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_catgory_permission = New System.Windows.Forms.ComboBox()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_save_permission = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Tab_list_group_contac = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1_project = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_ad_name_project = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_reset_list_Project = New DevExpress.XtraEditors.CheckButton()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2_contac = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_reset_list_group_contac = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_save_ad_group_contac = New DevExpress.XtraEditors.CheckButton()
        Me.NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3_book_permiss = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_save_Book_Permiss = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_reset_book_permiss = New DevExpress.XtraEditors.CheckButton()
        Me.NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4_target_group = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_save_target_Permiss = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_reset_taget_permiss = New DevExpress.XtraEditors.CheckButton()
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DataGridView_em_bill_category_access = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_reset_em_category = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_em_bill_category_access = New DevExpress.XtraEditors.CheckButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit_Name_permission = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_colorBlack = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_colorRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_All = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txt_Emproyee_Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DataGridView_permission, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Tab_list_group_contac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_list_group_contac.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView1_project, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView2_contac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.NavigationPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView3_book_permiss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        Me.NavigationPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView4_target_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        Me.NavigationPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DataGridView_em_bill_category_access, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Username
        '
        Me.txt_Username.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Username.ForeColor = System.Drawing.Color.Red
        Me.txt_Username.Location = New System.Drawing.Point(134, 23)
        Me.txt_Username.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_Username.Name = "txt_Username"
        Me.txt_Username.Size = New System.Drawing.Size(354, 27)
        Me.txt_Username.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(57, 29)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Username :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(61, 66)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Password :"
        '
        'Lbl_Shop_ID
        '
        Me.Lbl_Shop_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_ID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Shop_ID.Appearance.Options.UseFont = True
        Me.Lbl_Shop_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Shop_ID.Location = New System.Drawing.Point(20, 5)
        Me.Lbl_Shop_ID.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Lbl_Shop_ID.Name = "Lbl_Shop_ID"
        Me.Lbl_Shop_ID.Size = New System.Drawing.Size(36, 13)
        Me.Lbl_Shop_ID.TabIndex = 38
        Me.Lbl_Shop_ID.Text = "SHP_ID"
        Me.Lbl_Shop_ID.Visible = False
        '
        'txt_Remark
        '
        Me.txt_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Remark.Location = New System.Drawing.Point(134, 273)
        Me.txt_Remark.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_Remark.Name = "txt_Remark"
        Me.txt_Remark.Size = New System.Drawing.Size(354, 26)
        Me.txt_Remark.TabIndex = 11
        '
        'txt_Last_name
        '
        Me.txt_Last_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Last_name.Location = New System.Drawing.Point(134, 81)
        Me.txt_Last_name.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_Last_name.Name = "txt_Last_name"
        Me.txt_Last_name.Size = New System.Drawing.Size(354, 26)
        Me.txt_Last_name.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(40, 54)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "ชื่อ(ผู้ใช้ระบบ) :"
        '
        'txt_first_name
        '
        Me.txt_first_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_first_name.Location = New System.Drawing.Point(134, 49)
        Me.txt_first_name.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_first_name.Name = "txt_first_name"
        Me.txt_first_name.Size = New System.Drawing.Size(354, 26)
        Me.txt_first_name.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(79, 86)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "ชื่อเล่น :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(66, 278)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "หมายเหตุ :"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(569, 708)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "ข้อมูลผู้ใช้งาน"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 23)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl1.Size = New System.Drawing.Size(565, 683)
        Me.XtraTabControl1.TabIndex = 15
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage4.Controls.Add(Me.lbl_em_id)
        Me.XtraTabPage4.Controls.Add(Me.btn_Save)
        Me.XtraTabPage4.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage4.Controls.Add(Me.Lbl_Firt_name_old)
        Me.XtraTabPage4.Controls.Add(Me.Lbl_Last_name_old)
        Me.XtraTabPage4.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage4.Controls.Add(Me.Lbl_Shop_ID)
        Me.XtraTabPage4.ImageOptions.Image = My.Resources.Resources.bocustomer_16x16
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(557, 643)
        Me.XtraTabPage4.Text = "1. ข้อมูลยูเชอร์ผู้ใช้งาน"
        '
        'lbl_em_id
        '
        Me.lbl_em_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_em_id.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl_em_id.Appearance.Options.UseFont = True
        Me.lbl_em_id.Appearance.Options.UseForeColor = True
        Me.lbl_em_id.Location = New System.Drawing.Point(332, 2)
        Me.lbl_em_id.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.lbl_em_id.Name = "lbl_em_id"
        Me.lbl_em_id.Size = New System.Drawing.Size(55, 16)
        Me.lbl_em_id.TabIndex = 286
        Me.lbl_em_id.Text = "lbl_em_id"
        Me.lbl_em_id.Visible = False
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(213, 488)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(188, 43)
        Me.btn_Save.TabIndex = 12
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl_user_id)
        Me.GroupBox1.Controls.Add(Me.txt_password)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txt_Username)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(20, 370)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(511, 100)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "2. ตั้งค่ายูเชอร์  สำหรับล็อกอินเข้าใช้งาน"
        '
        'lbl_user_id
        '
        Me.lbl_user_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_user_id.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl_user_id.Appearance.Options.UseFont = True
        Me.lbl_user_id.Appearance.Options.UseForeColor = True
        Me.lbl_user_id.Location = New System.Drawing.Point(3, 29)
        Me.lbl_user_id.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.lbl_user_id.Name = "lbl_user_id"
        Me.lbl_user_id.Size = New System.Drawing.Size(62, 16)
        Me.lbl_user_id.TabIndex = 190
        Me.lbl_user_id.Text = "lbl_user_id"
        Me.lbl_user_id.Visible = False
        '
        'txt_password
        '
        Me.txt_password.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password.ForeColor = System.Drawing.Color.Red
        Me.txt_password.Location = New System.Drawing.Point(134, 60)
        Me.txt_password.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.Size = New System.Drawing.Size(354, 27)
        Me.txt_password.TabIndex = 1
        '
        'Lbl_Firt_name_old
        '
        Me.Lbl_Firt_name_old.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Firt_name_old.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Firt_name_old.Appearance.Options.UseFont = True
        Me.Lbl_Firt_name_old.Appearance.Options.UseForeColor = True
        Me.Lbl_Firt_name_old.Location = New System.Drawing.Point(86, 2)
        Me.Lbl_Firt_name_old.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Lbl_Firt_name_old.Name = "Lbl_Firt_name_old"
        Me.Lbl_Firt_name_old.Size = New System.Drawing.Size(104, 16)
        Me.Lbl_Firt_name_old.TabIndex = 188
        Me.Lbl_Firt_name_old.Text = "Lbl_em_name_old"
        Me.Lbl_Firt_name_old.Visible = False
        '
        'Lbl_Last_name_old
        '
        Me.Lbl_Last_name_old.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Last_name_old.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Last_name_old.Appearance.Options.UseFont = True
        Me.Lbl_Last_name_old.Appearance.Options.UseForeColor = True
        Me.Lbl_Last_name_old.Location = New System.Drawing.Point(213, 1)
        Me.Lbl_Last_name_old.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Lbl_Last_name_old.Name = "Lbl_Last_name_old"
        Me.Lbl_Last_name_old.Size = New System.Drawing.Size(95, 16)
        Me.Lbl_Last_name_old.TabIndex = 189
        Me.Lbl_Last_name_old.Text = "Lbl_em_Last_old"
        Me.Lbl_Last_name_old.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl27)
        Me.GroupBox2.Controls.Add(Me.txt_Emproyee_Name)
        Me.GroupBox2.Controls.Add(Me.Combo_manage)
        Me.GroupBox2.Controls.Add(Me.txt_Remark)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.LabelControl19)
        Me.GroupBox2.Controls.Add(Me.Combo_Brodt_Master_CEO)
        Me.GroupBox2.Controls.Add(Me.LabelControl18)
        Me.GroupBox2.Controls.Add(Me.Combo_Classified)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.Combo_supervisor)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.Combo_category_division)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.txt_first_name)
        Me.GroupBox2.Controls.Add(Me.txt_Last_name)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(20, 29)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(511, 315)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1. ข้อมูลผู้ใช้งาน"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(12, 22)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl27.TabIndex = 286
        Me.LabelControl27.Text = "ชื่อ(ในใบสมัครงาน) :"
        '
        'txt_Emproyee_Name
        '
        Me.txt_Emproyee_Name.EditValue = ""
        Me.txt_Emproyee_Name.Location = New System.Drawing.Point(134, 19)
        Me.txt_Emproyee_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Emproyee_Name.Name = "txt_Emproyee_Name"
        Me.txt_Emproyee_Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Emproyee_Name.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Emproyee_Name.Properties.Appearance.Options.UseFont = True
        Me.txt_Emproyee_Name.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Emproyee_Name.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Emproyee_Name.Size = New System.Drawing.Size(355, 24)
        Me.txt_Emproyee_Name.TabIndex = 285
        '
        'Combo_manage
        '
        Me.Combo_manage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_manage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_manage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_manage.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_manage.FormattingEnabled = True
        Me.Combo_manage.Location = New System.Drawing.Point(134, 209)
        Me.Combo_manage.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_manage.Name = "Combo_manage"
        Me.Combo_manage.Size = New System.Drawing.Size(354, 26)
        Me.Combo_manage.TabIndex = 9
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(45, 214)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl19.TabIndex = 47
        Me.LabelControl19.Text = "ชื่อผู้จัดการ 2 :"
        '
        'Combo_Brodt_Master_CEO
        '
        Me.Combo_Brodt_Master_CEO.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Brodt_Master_CEO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Brodt_Master_CEO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Brodt_Master_CEO.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Brodt_Master_CEO.FormattingEnabled = True
        Me.Combo_Brodt_Master_CEO.Location = New System.Drawing.Point(134, 177)
        Me.Combo_Brodt_Master_CEO.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_Brodt_Master_CEO.Name = "Combo_Brodt_Master_CEO"
        Me.Combo_Brodt_Master_CEO.Size = New System.Drawing.Size(354, 26)
        Me.Combo_Brodt_Master_CEO.TabIndex = 8
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(7, 182)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl18.TabIndex = 45
        Me.LabelControl18.Text = "ชื่อกรรมการบริหาร 1 :"
        '
        'Combo_Classified
        '
        Me.Combo_Classified.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Classified.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Classified.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Classified.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Classified.FormattingEnabled = True
        Me.Combo_Classified.Location = New System.Drawing.Point(134, 145)
        Me.Combo_Classified.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_Classified.Name = "Combo_Classified"
        Me.Combo_Classified.Size = New System.Drawing.Size(354, 26)
        Me.Combo_Classified.TabIndex = 7
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(51, 150)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl8.TabIndex = 43
        Me.LabelControl8.Text = "จำแนกเป็นผู้ :"
        '
        'Combo_supervisor
        '
        Me.Combo_supervisor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_supervisor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_supervisor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_supervisor.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_supervisor.FormattingEnabled = True
        Me.Combo_supervisor.Location = New System.Drawing.Point(134, 241)
        Me.Combo_supervisor.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_supervisor.Name = "Combo_supervisor"
        Me.Combo_supervisor.Size = New System.Drawing.Size(354, 26)
        Me.Combo_supervisor.TabIndex = 10
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(32, 246)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl7.TabIndex = 41
        Me.LabelControl7.Text = "ชื่อหัวหน้างาน 3 :"
        '
        'Combo_category_division
        '
        Me.Combo_category_division.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_category_division.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_category_division.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_category_division.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_category_division.FormattingEnabled = True
        Me.Combo_category_division.Location = New System.Drawing.Point(134, 113)
        Me.Combo_category_division.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_category_division.Name = "Combo_category_division"
        Me.Combo_category_division.Size = New System.Drawing.Size(354, 26)
        Me.Combo_category_division.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(44, 118)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl6.TabIndex = 39
        Me.LabelControl6.Text = "ตำแหน่ง/ฝ่าย :"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage5.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage5.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage5.ImageOptions.Image = My.Resources.Resources.Line_pic
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(557, 643)
        Me.XtraTabPage5.Text = "2. เปิดการส่งข้อความไลน์"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelControl24)
        Me.GroupBox4.Controls.Add(Me.LabelControl23)
        Me.GroupBox4.Controls.Add(Me.LabelControl22)
        Me.GroupBox4.Controls.Add(Me.LabelControl21)
        Me.GroupBox4.Controls.Add(Me.txt_Userid_line)
        Me.GroupBox4.Controls.Add(Me.LabelControl11)
        Me.GroupBox4.Controls.Add(Me.LabelControl12)
        Me.GroupBox4.Controls.Add(Me.LabelControl13)
        Me.GroupBox4.Controls.Add(Me.LabelControl20)
        Me.GroupBox4.Controls.Add(Me.LabelControl17)
        Me.GroupBox4.Controls.Add(Me.LabelControl16)
        Me.GroupBox4.Controls.Add(Me.LabelControl10)
        Me.GroupBox4.Controls.Add(Me.Lbl_Register_Line)
        Me.GroupBox4.Controls.Add(Me.Txt_Token_Line)
        Me.GroupBox4.Controls.Add(Me.LabelControl9)
        Me.GroupBox4.Controls.Add(Me.ToggleSwitch1)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(557, 643)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "3. บันทึกรหัส Token Line เพื่อใช้ในการส่งข้อความ"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl24.Appearance.Options.UseBackColor = True
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(230, 443)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl24.TabIndex = 199
        Me.LabelControl24.Text = "พนง.ขาย"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl23.Appearance.Options.UseBackColor = True
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(230, 488)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl23.TabIndex = 198
        Me.LabelControl23.Text = "ผู้มีอำนาจให้หยุด"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl22.Appearance.Options.UseBackColor = True
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(98, 488)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl22.TabIndex = 197
        Me.LabelControl22.Text = "> การขอลาหยุด"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl21.Appearance.Options.UseBackColor = True
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(126, 539)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(284, 16)
        Me.LabelControl21.TabIndex = 196
        Me.LabelControl21.Text = "(** จำนวนครั้งในการส่งขึ้นอยู่กับผู้ให้บริการ Line **)"
        '
        'txt_Userid_line
        '
        Me.txt_Userid_line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Userid_line.Location = New System.Drawing.Point(93, 148)
        Me.txt_Userid_line.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_Userid_line.Multiline = True
        Me.txt_Userid_line.Name = "txt_Userid_line"
        Me.txt_Userid_line.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Userid_line.Size = New System.Drawing.Size(429, 104)
        Me.txt_Userid_line.TabIndex = 194
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(26, 124)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl11.TabIndex = 195
        Me.LabelControl11.Text = "3. User ID ของคุณ"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(30, 272)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(143, 16)
        Me.LabelControl12.TabIndex = 192
        Me.LabelControl12.Text = "4. Channel Access Token"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(26, 96)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl13.TabIndex = 191
        Me.LabelControl13.Text = "2. ไปที่"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(26, 70)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(528, 16)
        Me.LabelControl20.TabIndex = 190
        Me.LabelControl20.Text = "1. สร้าง LINE Official Account และตั้งค่า Channel Access Token (จาก LINE Develop" & _
    "ers Console)"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(98, 467)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl17.TabIndex = 187
        Me.LabelControl17.Text = "> เมื่อบันทึกแผนงาน"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(30, 443)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(166, 16)
        Me.LabelControl16.TabIndex = 186
        Me.LabelControl16.Text = "ส่งเมื่อ  บันทึกข้อมูลผู้สนใจบ้าน"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(230, 467)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl10.TabIndex = 184
        Me.LabelControl10.Text = "พนง.ดำเนินการ"
        '
        'Lbl_Register_Line
        '
        Me.Lbl_Register_Line.AutoSize = True
        Me.Lbl_Register_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Register_Line.Location = New System.Drawing.Point(90, 96)
        Me.Lbl_Register_Line.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Lbl_Register_Line.Name = "Lbl_Register_Line"
        Me.Lbl_Register_Line.Size = New System.Drawing.Size(216, 16)
        Me.Lbl_Register_Line.TabIndex = 182
        Me.Lbl_Register_Line.TabStop = True
        Me.Lbl_Register_Line.Text = "https://developers.line.biz/en/"
        '
        'Txt_Token_Line
        '
        Me.Txt_Token_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Token_Line.Location = New System.Drawing.Point(98, 297)
        Me.Txt_Token_Line.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Txt_Token_Line.Multiline = True
        Me.Txt_Token_Line.Name = "Txt_Token_Line"
        Me.Txt_Token_Line.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Token_Line.Size = New System.Drawing.Size(424, 138)
        Me.Txt_Token_Line.TabIndex = 179
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(48, 39)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl9.TabIndex = 183
        Me.LabelControl9.Text = "เปิดหรือปิดกการส่ง"
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Location = New System.Drawing.Point(190, 35)
        Me.ToggleSwitch1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ToggleSwitch1.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitch1.Properties.Appearance.Options.UseForeColor = True
        Me.ToggleSwitch1.Properties.OffText = "Off"
        Me.ToggleSwitch1.Properties.OnText = "On"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(117, 25)
        Me.ToggleSwitch1.TabIndex = 182
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.DataGridView_permission)
        Me.GroupControl2.Controls.Add(Me.PanelControl11)
        Me.GroupControl2.Controls.Add(Me.PanelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(786, 675)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "กำหนดสิทธิ์ผู้ใช้งาน"
        '
        'DataGridView_permission
        '
        Me.DataGridView_permission.AllowUserToAddRows = False
        Me.DataGridView_permission.AllowUserToDeleteRows = False
        Me.DataGridView_permission.AllowUserToResizeRows = False
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView_permission.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView_permission.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_permission.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_permission.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView_permission.ColumnHeadersHeight = 30
        Me.DataGridView_permission.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn4})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_permission.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView_permission.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_permission.EnableHeadersVisualStyles = False
        Me.DataGridView_permission.Location = New System.Drawing.Point(2, 59)
        Me.DataGridView_permission.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView_permission.Name = "DataGridView_permission"
        Me.DataGridView_permission.RowHeadersVisible = False
        Me.DataGridView_permission.RowHeadersWidth = 30
        Me.DataGridView_permission.RowTemplate.Height = 24
        Me.DataGridView_permission.Size = New System.Drawing.Size(782, 572)
        Me.DataGridView_permission.TabIndex = 117
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn8.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn6.HeaderText = "รหัสสิทธิ์"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn9.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "ชื่อสิทธิ์การใช้งาน"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn4.HeaderText = "เปิด/ปิด"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.LabelControl25)
        Me.PanelControl11.Controls.Add(Me.Combo_catgory_permission)
        Me.PanelControl11.Controls.Add(Me.SearchControl1)
        Me.PanelControl11.Controls.Add(Me.LabelControl14)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl11.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(782, 36)
        Me.PanelControl11.TabIndex = 119
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(13, 10)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl25.TabIndex = 318
        Me.LabelControl25.Text = "หมวดหมู่/ฝ่าย :"
        '
        'Combo_catgory_permission
        '
        Me.Combo_catgory_permission.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_catgory_permission.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_catgory_permission.BackColor = System.Drawing.Color.White
        Me.Combo_catgory_permission.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_catgory_permission.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_catgory_permission.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_catgory_permission.FormattingEnabled = True
        Me.Combo_catgory_permission.Location = New System.Drawing.Point(118, 5)
        Me.Combo_catgory_permission.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Combo_catgory_permission.Name = "Combo_catgory_permission"
        Me.Combo_catgory_permission.Size = New System.Drawing.Size(297, 26)
        Me.Combo_catgory_permission.TabIndex = 317
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(465, 7)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Size = New System.Drawing.Size(207, 24)
        Me.SearchControl1.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(428, 12)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl14.TabIndex = 266
        Me.LabelControl14.Text = "ค้นหา"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl26)
        Me.PanelControl2.Controls.Add(Me.Btn_save_permission)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 631)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(782, 42)
        Me.PanelControl2.TabIndex = 118
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(13, 12)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(266, 16)
        Me.LabelControl26.TabIndex = 278
        Me.LabelControl26.Text = "ยูเชอร์ทั่วไป..ไม่ควรเปิดให้ใช้เมนูที่มีข้อความสีแดง"
        '
        'Btn_save_permission
        '
        Me.Btn_save_permission.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_save_permission.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_save_permission.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_save_permission.Appearance.Options.UseFont = True
        Me.Btn_save_permission.Appearance.Options.UseForeColor = True
        Me.Btn_save_permission.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_save_permission.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.Btn_save_permission.Location = New System.Drawing.Point(667, 5)
        Me.Btn_save_permission.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Btn_save_permission.Name = "Btn_save_permission"
        Me.Btn_save_permission.Size = New System.Drawing.Size(98, 30)
        Me.Btn_save_permission.TabIndex = 277
        Me.Btn_save_permission.Text = " บันทึกค่า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Tab_list_group_contac)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1367, 712)
        Me.PanelControl1.TabIndex = 1
        '
        'Tab_list_group_contac
        '
        Me.Tab_list_group_contac.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_list_group_contac.Location = New System.Drawing.Point(571, 2)
        Me.Tab_list_group_contac.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Tab_list_group_contac.Name = "Tab_list_group_contac"
        Me.Tab_list_group_contac.SelectedTabPage = Me.XtraTabPage1
        Me.Tab_list_group_contac.Size = New System.Drawing.Size(794, 708)
        Me.Tab_list_group_contac.TabIndex = 3
        Me.Tab_list_group_contac.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(786, 675)
        Me.XtraTabPage1.Text = "1.สิทธิ์การใช้งาน"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.NavigationFrame1)
        Me.XtraTabPage2.Controls.Add(Me.TableLayoutPanel1)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(786, 675)
        Me.XtraTabPage2.Text = "2.จัดการสิทธ์การเข้าถึงข้อมูล"
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage1)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage2)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage3)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage4)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage5)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(197, 0)
        Me.NavigationFrame1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2, Me.NavigationPage3, Me.NavigationPage4, Me.NavigationPage5})
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Me.NavigationFrame1.Size = New System.Drawing.Size(589, 675)
        Me.NavigationFrame1.TabIndex = 60
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "NavigationPage1"
        Me.NavigationPage1.Controls.Add(Me.GroupBox7)
        Me.NavigationPage1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(589, 675)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DataGridView1_project)
        Me.GroupBox7.Controls.Add(Me.PanelControl3)
        Me.GroupBox7.Controls.Add(Me.PanelControl4)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox7.Size = New System.Drawing.Size(589, 675)
        Me.GroupBox7.TabIndex = 59
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "1. สิทธิ์การเข้าถึงโครงการ"
        '
        'DataGridView1_project
        '
        Me.DataGridView1_project.AllowUserToAddRows = False
        Me.DataGridView1_project.AllowUserToDeleteRows = False
        Me.DataGridView1_project.AllowUserToResizeRows = False
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1_project.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView1_project.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_project.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_project.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView1_project.ColumnHeadersHeight = 30
        Me.DataGridView1_project.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column1, Me.Column4, Me.Column5})
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_project.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridView1_project.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_project.EnableHeadersVisualStyles = False
        Me.DataGridView1_project.Location = New System.Drawing.Point(1, 64)
        Me.DataGridView1_project.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView1_project.Name = "DataGridView1_project"
        Me.DataGridView1_project.RowHeadersVisible = False
        Me.DataGridView1_project.RowHeadersWidth = 30
        Me.DataGridView1_project.RowTemplate.Height = 24
        Me.DataGridView1_project.Size = New System.Drawing.Size(587, 566)
        Me.DataGridView1_project.TabIndex = 116
        '
        'Column3
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle45
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "ลำดับ"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        Me.Column1.FillWeight = 80.0!
        Me.Column1.HeaderText = "รหัสโครงการ"
        Me.Column1.Name = "Column1"
        '
        'Column4
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle46
        Me.Column4.HeaderText = "ชื่อโครงการ"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.FillWeight = 40.0!
        Me.Column5.HeaderText = "เลือก"
        Me.Column5.Name = "Column5"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Btn_ad_name_project)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(1, 630)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(587, 42)
        Me.PanelControl3.TabIndex = 117
        '
        'Btn_ad_name_project
        '
        Me.Btn_ad_name_project.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_ad_name_project.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ad_name_project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_ad_name_project.Appearance.Options.UseFont = True
        Me.Btn_ad_name_project.Appearance.Options.UseForeColor = True
        Me.Btn_ad_name_project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ad_name_project.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.Btn_ad_name_project.Location = New System.Drawing.Point(467, 7)
        Me.Btn_ad_name_project.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Btn_ad_name_project.Name = "Btn_ad_name_project"
        Me.Btn_ad_name_project.Size = New System.Drawing.Size(98, 30)
        Me.Btn_ad_name_project.TabIndex = 277
        Me.Btn_ad_name_project.Text = " บันทึกค่า"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Btn_reset_list_Project)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(1, 22)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(587, 42)
        Me.PanelControl4.TabIndex = 0
        '
        'Btn_reset_list_Project
        '
        Me.Btn_reset_list_Project.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_reset_list_Project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_reset_list_Project.Appearance.Options.UseFont = True
        Me.Btn_reset_list_Project.Appearance.Options.UseForeColor = True
        Me.Btn_reset_list_Project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_reset_list_Project.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_reset_list_Project.Location = New System.Drawing.Point(19, 8)
        Me.Btn_reset_list_Project.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_reset_list_Project.Name = "Btn_reset_list_Project"
        Me.Btn_reset_list_Project.Size = New System.Drawing.Size(140, 30)
        Me.Btn_reset_list_Project.TabIndex = 73
        Me.Btn_reset_list_Project.Text = "เลือกรายการใหม่"
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "NavigationPage2"
        Me.NavigationPage2.Controls.Add(Me.GroupBox3)
        Me.NavigationPage2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(589, 675)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DataGridView2_contac)
        Me.GroupBox3.Controls.Add(Me.PanelControl5)
        Me.GroupBox3.Controls.Add(Me.PanelControl6)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(589, 675)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2. สิทธิ์การเข้าถึงข้อมูลผู้ติดต่อ"
        '
        'DataGridView2_contac
        '
        Me.DataGridView2_contac.AllowUserToAddRows = False
        Me.DataGridView2_contac.AllowUserToDeleteRows = False
        Me.DataGridView2_contac.AllowUserToResizeRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView2_contac.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridView2_contac.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2_contac.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_contac.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridView2_contac.ColumnHeadersHeight = 30
        Me.DataGridView2_contac.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1})
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2_contac.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridView2_contac.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2_contac.EnableHeadersVisualStyles = False
        Me.DataGridView2_contac.Location = New System.Drawing.Point(2, 64)
        Me.DataGridView2_contac.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView2_contac.Name = "DataGridView2_contac"
        Me.DataGridView2_contac.RowHeadersVisible = False
        Me.DataGridView2_contac.RowHeadersWidth = 30
        Me.DataGridView2_contac.RowTemplate.Height = 24
        Me.DataGridView2_contac.Size = New System.Drawing.Size(585, 566)
        Me.DataGridView2_contac.TabIndex = 119
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn3.HeaderText = "ชื่อหมวดหมู่การติดต่อ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "เลือก"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.Btn_reset_list_group_contac)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(585, 42)
        Me.PanelControl5.TabIndex = 1
        '
        'Btn_reset_list_group_contac
        '
        Me.Btn_reset_list_group_contac.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_reset_list_group_contac.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_reset_list_group_contac.Appearance.Options.UseFont = True
        Me.Btn_reset_list_group_contac.Appearance.Options.UseForeColor = True
        Me.Btn_reset_list_group_contac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_reset_list_group_contac.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_reset_list_group_contac.Location = New System.Drawing.Point(13, 6)
        Me.Btn_reset_list_group_contac.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_reset_list_group_contac.Name = "Btn_reset_list_group_contac"
        Me.Btn_reset_list_group_contac.Size = New System.Drawing.Size(140, 30)
        Me.Btn_reset_list_group_contac.TabIndex = 74
        Me.Btn_reset_list_group_contac.Text = "เลือกรายการใหม่"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.btn_save_ad_group_contac)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(2, 630)
        Me.PanelControl6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(585, 42)
        Me.PanelControl6.TabIndex = 118
        '
        'btn_save_ad_group_contac
        '
        Me.btn_save_ad_group_contac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_save_ad_group_contac.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save_ad_group_contac.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_save_ad_group_contac.Appearance.Options.UseFont = True
        Me.btn_save_ad_group_contac.Appearance.Options.UseForeColor = True
        Me.btn_save_ad_group_contac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save_ad_group_contac.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btn_save_ad_group_contac.Location = New System.Drawing.Point(423, 5)
        Me.btn_save_ad_group_contac.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btn_save_ad_group_contac.Name = "btn_save_ad_group_contac"
        Me.btn_save_ad_group_contac.Size = New System.Drawing.Size(148, 30)
        Me.btn_save_ad_group_contac.TabIndex = 277
        Me.btn_save_ad_group_contac.Text = " บันทึกค่ามองเห็น"
        '
        'NavigationPage3
        '
        Me.NavigationPage3.Caption = "NavigationPage3"
        Me.NavigationPage3.Controls.Add(Me.GroupBox5)
        Me.NavigationPage3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavigationPage3.Name = "NavigationPage3"
        Me.NavigationPage3.Size = New System.Drawing.Size(589, 675)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridView3_book_permiss)
        Me.GroupBox5.Controls.Add(Me.PanelControl7)
        Me.GroupBox5.Controls.Add(Me.PanelControl8)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(589, 675)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "3. สิทธิ์การเข้าถึงสมุดบัญชี"
        '
        'DataGridView3_book_permiss
        '
        Me.DataGridView3_book_permiss.AllowUserToAddRows = False
        Me.DataGridView3_book_permiss.AllowUserToDeleteRows = False
        Me.DataGridView3_book_permiss.AllowUserToResizeRows = False
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView3_book_permiss.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridView3_book_permiss.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3_book_permiss.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3_book_permiss.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridView3_book_permiss.ColumnHeadersHeight = 30
        Me.DataGridView3_book_permiss.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn2})
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3_book_permiss.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridView3_book_permiss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3_book_permiss.EnableHeadersVisualStyles = False
        Me.DataGridView3_book_permiss.Location = New System.Drawing.Point(2, 64)
        Me.DataGridView3_book_permiss.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView3_book_permiss.Name = "DataGridView3_book_permiss"
        Me.DataGridView3_book_permiss.RowHeadersVisible = False
        Me.DataGridView3_book_permiss.RowHeadersWidth = 30
        Me.DataGridView3_book_permiss.RowTemplate.Height = 24
        Me.DataGridView3_book_permiss.Size = New System.Drawing.Size(585, 566)
        Me.DataGridView3_book_permiss.TabIndex = 121
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle56
        Me.Column2.HeaderText = "หมายเลขบัญชี"
        Me.Column2.Name = "Column2"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn4.HeaderText = "รายชื่อสมุดบัญชี"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn2.HeaderText = "เลือก"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.btn_save_Book_Permiss)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(2, 630)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(585, 42)
        Me.PanelControl7.TabIndex = 119
        '
        'btn_save_Book_Permiss
        '
        Me.btn_save_Book_Permiss.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_save_Book_Permiss.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save_Book_Permiss.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_save_Book_Permiss.Appearance.Options.UseFont = True
        Me.btn_save_Book_Permiss.Appearance.Options.UseForeColor = True
        Me.btn_save_Book_Permiss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save_Book_Permiss.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btn_save_Book_Permiss.Location = New System.Drawing.Point(420, 5)
        Me.btn_save_Book_Permiss.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btn_save_Book_Permiss.Name = "btn_save_Book_Permiss"
        Me.btn_save_Book_Permiss.Size = New System.Drawing.Size(148, 30)
        Me.btn_save_Book_Permiss.TabIndex = 277
        Me.btn_save_Book_Permiss.Text = " บันทึกค่ามองเห็น"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.Btn_reset_book_permiss)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl8.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(585, 42)
        Me.PanelControl8.TabIndex = 120
        '
        'Btn_reset_book_permiss
        '
        Me.Btn_reset_book_permiss.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_reset_book_permiss.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_reset_book_permiss.Appearance.Options.UseFont = True
        Me.Btn_reset_book_permiss.Appearance.Options.UseForeColor = True
        Me.Btn_reset_book_permiss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_reset_book_permiss.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_reset_book_permiss.Location = New System.Drawing.Point(13, 6)
        Me.Btn_reset_book_permiss.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_reset_book_permiss.Name = "Btn_reset_book_permiss"
        Me.Btn_reset_book_permiss.Size = New System.Drawing.Size(140, 30)
        Me.Btn_reset_book_permiss.TabIndex = 74
        Me.Btn_reset_book_permiss.Text = "เลือกรายการใหม่"
        '
        'NavigationPage4
        '
        Me.NavigationPage4.Caption = "NavigationPage4"
        Me.NavigationPage4.Controls.Add(Me.GroupBox6)
        Me.NavigationPage4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavigationPage4.Name = "NavigationPage4"
        Me.NavigationPage4.Size = New System.Drawing.Size(589, 675)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DataGridView4_target_group)
        Me.GroupBox6.Controls.Add(Me.PanelControl10)
        Me.GroupBox6.Controls.Add(Me.PanelControl9)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(589, 675)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "4. สิทธิ์การเข้าถึงหมวดหมู่แผนงาน OKR KPI"
        '
        'DataGridView4_target_group
        '
        Me.DataGridView4_target_group.AllowUserToAddRows = False
        Me.DataGridView4_target_group.AllowUserToDeleteRows = False
        Me.DataGridView4_target_group.AllowUserToResizeRows = False
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView4_target_group.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridView4_target_group.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView4_target_group.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4_target_group.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridView4_target_group.ColumnHeadersHeight = 30
        Me.DataGridView4_target_group.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn3})
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4_target_group.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridView4_target_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4_target_group.EnableHeadersVisualStyles = False
        Me.DataGridView4_target_group.Location = New System.Drawing.Point(2, 64)
        Me.DataGridView4_target_group.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView4_target_group.Name = "DataGridView4_target_group"
        Me.DataGridView4_target_group.RowHeadersVisible = False
        Me.DataGridView4_target_group.RowHeadersWidth = 30
        Me.DataGridView4_target_group.RowTemplate.Height = 24
        Me.DataGridView4_target_group.Size = New System.Drawing.Size(585, 566)
        Me.DataGridView4_target_group.TabIndex = 123
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn7.HeaderText = "กลุ่มหมวดหมู่แผนงาน"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn3.HeaderText = "เลือก"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.btn_save_target_Permiss)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl10.Location = New System.Drawing.Point(2, 630)
        Me.PanelControl10.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(585, 42)
        Me.PanelControl10.TabIndex = 122
        '
        'btn_save_target_Permiss
        '
        Me.btn_save_target_Permiss.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_save_target_Permiss.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save_target_Permiss.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_save_target_Permiss.Appearance.Options.UseFont = True
        Me.btn_save_target_Permiss.Appearance.Options.UseForeColor = True
        Me.btn_save_target_Permiss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save_target_Permiss.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btn_save_target_Permiss.Location = New System.Drawing.Point(420, 5)
        Me.btn_save_target_Permiss.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btn_save_target_Permiss.Name = "btn_save_target_Permiss"
        Me.btn_save_target_Permiss.Size = New System.Drawing.Size(148, 30)
        Me.btn_save_target_Permiss.TabIndex = 277
        Me.btn_save_target_Permiss.Text = " บันทึกค่ามองเห็น"
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.Btn_reset_taget_permiss)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl9.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(585, 42)
        Me.PanelControl9.TabIndex = 121
        '
        'Btn_reset_taget_permiss
        '
        Me.Btn_reset_taget_permiss.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_reset_taget_permiss.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_reset_taget_permiss.Appearance.Options.UseFont = True
        Me.Btn_reset_taget_permiss.Appearance.Options.UseForeColor = True
        Me.Btn_reset_taget_permiss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_reset_taget_permiss.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_reset_taget_permiss.Location = New System.Drawing.Point(13, 6)
        Me.Btn_reset_taget_permiss.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_reset_taget_permiss.Name = "Btn_reset_taget_permiss"
        Me.Btn_reset_taget_permiss.Size = New System.Drawing.Size(140, 30)
        Me.Btn_reset_taget_permiss.TabIndex = 74
        Me.Btn_reset_taget_permiss.Text = "เลือกรายการใหม่"
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Caption = "NavigationPage5"
        Me.NavigationPage5.Controls.Add(Me.GroupBox8)
        Me.NavigationPage5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.Size = New System.Drawing.Size(589, 675)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.DataGridView_em_bill_category_access)
        Me.GroupBox8.Controls.Add(Me.PanelControl12)
        Me.GroupBox8.Controls.Add(Me.PanelControl13)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox8.Size = New System.Drawing.Size(589, 675)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "5. สิทธิ์การเข้าถึงหมวดหมู่ใบประเมินผู้อื่น"
        '
        'DataGridView_em_bill_category_access
        '
        Me.DataGridView_em_bill_category_access.AllowUserToAddRows = False
        Me.DataGridView_em_bill_category_access.AllowUserToDeleteRows = False
        Me.DataGridView_em_bill_category_access.AllowUserToResizeRows = False
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView_em_bill_category_access.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridView_em_bill_category_access.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_em_bill_category_access.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_em_bill_category_access.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridView_em_bill_category_access.ColumnHeadersHeight = 40
        Me.DataGridView_em_bill_category_access.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.Column6, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn5})
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle65.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_em_bill_category_access.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridView_em_bill_category_access.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_em_bill_category_access.EnableHeadersVisualStyles = False
        Me.DataGridView_em_bill_category_access.Location = New System.Drawing.Point(2, 65)
        Me.DataGridView_em_bill_category_access.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView_em_bill_category_access.Name = "DataGridView_em_bill_category_access"
        Me.DataGridView_em_bill_category_access.RowHeadersVisible = False
        Me.DataGridView_em_bill_category_access.RowHeadersWidth = 30
        Me.DataGridView_em_bill_category_access.RowTemplate.Height = 24
        Me.DataGridView_em_bill_category_access.Size = New System.Drawing.Size(585, 562)
        Me.DataGridView_em_bill_category_access.TabIndex = 124
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn10.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column6
        '
        Me.Column6.FillWeight = 50.0!
        Me.Column6.HeaderText = "category_id"
        Me.Column6.Name = "Column6"
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn11.HeaderText = "หมวดหมู่ใบประเมินพนักงาน"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn5.HeaderText = "เปิดให้เห็นใบของผู้อื่น"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.btn_reset_em_category)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(585, 43)
        Me.PanelControl12.TabIndex = 0
        '
        'btn_reset_em_category
        '
        Me.btn_reset_em_category.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_reset_em_category.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_reset_em_category.Appearance.Options.UseFont = True
        Me.btn_reset_em_category.Appearance.Options.UseForeColor = True
        Me.btn_reset_em_category.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_reset_em_category.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btn_reset_em_category.Location = New System.Drawing.Point(17, 7)
        Me.btn_reset_em_category.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.btn_reset_em_category.Name = "btn_reset_em_category"
        Me.btn_reset_em_category.Size = New System.Drawing.Size(140, 30)
        Me.btn_reset_em_category.TabIndex = 75
        Me.btn_reset_em_category.Text = "เลือกรายการใหม่"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.LabelControl15)
        Me.PanelControl13.Controls.Add(Me.btn_em_bill_category_access)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(2, 627)
        Me.PanelControl13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(585, 45)
        Me.PanelControl13.TabIndex = 1
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(17, 9)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(311, 16)
        Me.LabelControl15.TabIndex = 279
        Me.LabelControl15.Text = "ปกติผู้ใช้งานที่ล็อกอินจะสามารถดูข้อมูลใบประเมินตัวเองได้"
        '
        'btn_em_bill_category_access
        '
        Me.btn_em_bill_category_access.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_em_bill_category_access.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_em_bill_category_access.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_em_bill_category_access.Appearance.Options.UseFont = True
        Me.btn_em_bill_category_access.Appearance.Options.UseForeColor = True
        Me.btn_em_bill_category_access.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_em_bill_category_access.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btn_em_bill_category_access.Location = New System.Drawing.Point(480, 9)
        Me.btn_em_bill_category_access.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btn_em_bill_category_access.Name = "btn_em_bill_category_access"
        Me.btn_em_bill_category_access.Size = New System.Drawing.Size(98, 30)
        Me.btn_em_bill_category_access.TabIndex = 278
        Me.btn_em_bill_category_access.Text = " บันทึกค่า"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(197, 675)
        Me.TableLayoutPanel1.TabIndex = 61
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton5.ImageOptions.Image = My.Resources.Resources.botask_32x32
        Me.SimpleButton5.Location = New System.Drawing.Point(3, 205)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(191, 44)
        Me.SimpleButton5.TabIndex = 62
        Me.SimpleButton5.Text = "5. หมวดใบประเมิน พนง."
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton4.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_32x322
        Me.SimpleButton4.Location = New System.Drawing.Point(3, 155)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(191, 44)
        Me.SimpleButton4.TabIndex = 62
        Me.SimpleButton4.Text = "4. แผนงาน OKR kpi"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton3.ImageOptions.Image = My.Resources.Resources.financial_32x32
        Me.SimpleButton3.Location = New System.Drawing.Point(3, 105)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(191, 44)
        Me.SimpleButton3.TabIndex = 62
        Me.SimpleButton3.Text = "3. การเข้าถึงสมุดบัญชี"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton2.ImageOptions.Image = My.Resources.Resources.editcontact_32x32
        Me.SimpleButton2.Location = New System.Drawing.Point(3, 55)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(191, 44)
        Me.SimpleButton2.TabIndex = 62
        Me.SimpleButton2.Text = "2. เข้าถึงข้อมูลผู้ติดต่อ"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton1.ImageOptions.Image = My.Resources.Resources.projectfile_32x32
        Me.SimpleButton1.Location = New System.Drawing.Point(3, 5)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(191, 44)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "1. การเข้าถึงโครงการ"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit_Name_permission, Me.btn_check_colorBlack, Me.btn_check_colorRed, Me.btn_check_All})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(243, 92)
        '
        'btn_edit_Name_permission
        '
        Me.btn_edit_Name_permission.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_Name_permission.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_Name_permission.Image = My.Resources.Resources.refresh_16x16
        Me.btn_edit_Name_permission.Name = "btn_edit_Name_permission"
        Me.btn_edit_Name_permission.Size = New System.Drawing.Size(242, 22)
        Me.btn_edit_Name_permission.Text = "1. จัดการสิทธิ์การใช้งาน"
        '
        'btn_check_colorBlack
        '
        Me.btn_check_colorBlack.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_colorBlack.ForeColor = System.Drawing.Color.Black
        Me.btn_check_colorBlack.Image = My.Resources.Resources.checkbox2_16x16
        Me.btn_check_colorBlack.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_check_colorBlack.Name = "btn_check_colorBlack"
        Me.btn_check_colorBlack.Size = New System.Drawing.Size(242, 22)
        Me.btn_check_colorBlack.Text = "2. เลือกรายการ(ข้อความสีดำ)"
        '
        'btn_check_colorRed
        '
        Me.btn_check_colorRed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_colorRed.ForeColor = System.Drawing.Color.Red
        Me.btn_check_colorRed.Image = My.Resources.Resources.checkbox2_16x16
        Me.btn_check_colorRed.Name = "btn_check_colorRed"
        Me.btn_check_colorRed.Size = New System.Drawing.Size(242, 22)
        Me.btn_check_colorRed.Text = "3. เลือกรายการ(ข้อความสีแดง)"
        '
        'btn_check_All
        '
        Me.btn_check_All.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_All.ForeColor = System.Drawing.Color.Red
        Me.btn_check_All.Image = My.Resources.Resources.checkbox2_16x16
        Me.btn_check_All.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_check_All.Name = "btn_check_All"
        Me.btn_check_All.Size = New System.Drawing.Size(242, 22)
        Me.btn_check_All.Text = "4. เลือกรายการทั้งหมด"
        '
        'frm_user_create
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1367, 712)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_user_create.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.Name = "frm_user_create"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการรายชื่อผู้ใช้งาน"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txt_Emproyee_Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.DataGridView_permission, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.PanelControl11.PerformLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Tab_list_group_contac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_list_group_contac.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView1_project, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.NavigationPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView2_contac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.NavigationPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridView3_book_permiss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.NavigationPage4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView4_target_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.NavigationPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.DataGridView_em_bill_category_access, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl13.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
