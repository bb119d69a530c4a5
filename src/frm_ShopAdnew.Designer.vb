<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ShopAdnew
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ShopAdnew))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.Txt_Shop_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.Txt_Shop_EmailPass = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Add = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Add2 = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Phone = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Email = New System.Windows.Forms.TextBox()
        Me.Txt_Shop_TaxID = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_NameEN = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_AddEN = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Add2EN = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_pic_Y = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_X = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Btn_SenOunt = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_AdNew = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 323)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(821, 59)
        Me.PanelControl1.TabIndex = 5
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.ImageOptions.Image = CType(resources.GetObject("Btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Save.Location = New System.Drawing.Point(239, 8)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(176, 37)
        Me.Btn_Save.TabIndex = 10
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.TabPane1)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.Combo_pic_Y)
        Me.GroupControl1.Controls.Add(Me.Combo_pic_X)
        Me.GroupControl1.Controls.Add(Me.ComboBox3)
        Me.GroupControl1.Controls.Add(Me.Btn_SenOunt)
        Me.GroupControl1.Controls.Add(Me.Btn_Delete)
        Me.GroupControl1.Controls.Add(Me.Btn_AdNew)
        Me.GroupControl1.Controls.Add(Me.GroupBox1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(821, 323)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "จัดการข้อมูล"
        '
        'TabPane1
        '
        Me.TabPane1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.Location = New System.Drawing.Point(12, 28)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(503, 289)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.Size = New System.Drawing.Size(503, 289)
        Me.TabPane1.TabIndex = 171
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "1. ชื่อร้านและที่อยู่ TH "
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_ID)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_EmailPass)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl3)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl10)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_Name)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl1)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl2)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_Add)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl4)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_Add2)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl5)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_Phone)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl6)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_Email)
        Me.TabNavigationPage1.Controls.Add(Me.Txt_Shop_TaxID)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl7)
        Me.TabNavigationPage1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(503, 265)
        '
        'Txt_Shop_ID
        '
        Me.Txt_Shop_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_ID.Location = New System.Drawing.Point(115, 11)
        Me.Txt_Shop_ID.Name = "Txt_Shop_ID"
        Me.Txt_Shop_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Shop_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Shop_ID.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_ID.TabIndex = 10
        '
        'Txt_Shop_EmailPass
        '
        Me.Txt_Shop_EmailPass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_EmailPass.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_EmailPass.Location = New System.Drawing.Point(115, 199)
        Me.Txt_Shop_EmailPass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_EmailPass.Name = "Txt_Shop_EmailPass"
        Me.Txt_Shop_EmailPass.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_EmailPass.TabIndex = 170
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(19, 46)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "ขื่อร้าน"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(19, 204)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl10.TabIndex = 169
        Me.LabelControl10.Text = "พาสเวิร์ดอีเมลล์"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(115, 42)
        Me.Txt_Shop_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_Name.TabIndex = 9
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "รหัสร้าน"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(19, 78)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(26, 16)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "ที่อยู่"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Add.Location = New System.Drawing.Point(115, 73)
        Me.Txt_Shop_Add.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_Add.TabIndex = 13
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(19, 110)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "ที่อยู่(2)"
        '
        'Txt_Shop_Add2
        '
        Me.Txt_Shop_Add2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Add2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Add2.Location = New System.Drawing.Point(115, 106)
        Me.Txt_Shop_Add2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Add2.Name = "Txt_Shop_Add2"
        Me.Txt_Shop_Add2.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_Add2.TabIndex = 15
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(19, 142)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl5.TabIndex = 16
        Me.LabelControl5.Text = "ติดต่อ เบอร์โทร"
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Phone.Location = New System.Drawing.Point(115, 137)
        Me.Txt_Shop_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_Phone.TabIndex = 17
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(19, 173)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl6.TabIndex = 18
        Me.LabelControl6.Text = "อีเมลล์"
        '
        'Txt_Shop_Email
        '
        Me.Txt_Shop_Email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Email.Location = New System.Drawing.Point(115, 169)
        Me.Txt_Shop_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Email.Name = "Txt_Shop_Email"
        Me.Txt_Shop_Email.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_Email.TabIndex = 19
        '
        'Txt_Shop_TaxID
        '
        Me.Txt_Shop_TaxID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_TaxID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_TaxID.Location = New System.Drawing.Point(115, 230)
        Me.Txt_Shop_TaxID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_TaxID.Name = "Txt_Shop_TaxID"
        Me.Txt_Shop_TaxID.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_TaxID.TabIndex = 21
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(19, 235)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl7.TabIndex = 20
        Me.LabelControl7.Text = "เลขผู้เสียภาษี"
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "2. ชื่อร้านและที่อยู่ EN "
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl11)
        Me.TabNavigationPage2.Controls.Add(Me.Txt_Shop_NameEN)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl12)
        Me.TabNavigationPage2.Controls.Add(Me.Txt_Shop_AddEN)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl13)
        Me.TabNavigationPage2.Controls.Add(Me.Txt_Shop_Add2EN)
        Me.TabNavigationPage2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(503, 265)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(17, 18)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "ขื่อร้าน EN"
        '
        'Txt_Shop_NameEN
        '
        Me.Txt_Shop_NameEN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_NameEN.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_NameEN.Location = New System.Drawing.Point(112, 14)
        Me.Txt_Shop_NameEN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_NameEN.Name = "Txt_Shop_NameEN"
        Me.Txt_Shop_NameEN.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_NameEN.TabIndex = 17
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(17, 50)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "ที่อยู่ EN"
        '
        'Txt_Shop_AddEN
        '
        Me.Txt_Shop_AddEN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_AddEN.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_AddEN.Location = New System.Drawing.Point(112, 45)
        Me.Txt_Shop_AddEN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_AddEN.Name = "Txt_Shop_AddEN"
        Me.Txt_Shop_AddEN.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_AddEN.TabIndex = 19
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(17, 83)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl13.TabIndex = 20
        Me.LabelControl13.Text = "ที่อยู่(2) EN"
        '
        'Txt_Shop_Add2EN
        '
        Me.Txt_Shop_Add2EN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Add2EN.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Add2EN.Location = New System.Drawing.Point(112, 79)
        Me.Txt_Shop_Add2EN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Add2EN.Name = "Txt_Shop_Add2EN"
        Me.Txt_Shop_Add2EN.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Shop_Add2EN.TabIndex = 21
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(555, 191)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl9.TabIndex = 168
        Me.LabelControl9.Text = "ความละเอียดภาพ"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(699, 192)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl8.TabIndex = 167
        Me.LabelControl8.Text = "x"
        '
        'Combo_pic_Y
        '
        Me.Combo_pic_Y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_pic_Y.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_Y.FormattingEnabled = True
        Me.Combo_pic_Y.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_Y.Location = New System.Drawing.Point(714, 190)
        Me.Combo_pic_Y.Name = "Combo_pic_Y"
        Me.Combo_pic_Y.Size = New System.Drawing.Size(39, 21)
        Me.Combo_pic_Y.TabIndex = 166
        Me.Combo_pic_Y.Text = "200"
        '
        'Combo_pic_X
        '
        Me.Combo_pic_X.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_pic_X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_X.FormattingEnabled = True
        Me.Combo_pic_X.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_X.Location = New System.Drawing.Point(654, 190)
        Me.Combo_pic_X.Name = "Combo_pic_X"
        Me.Combo_pic_X.Size = New System.Drawing.Size(39, 21)
        Me.Combo_pic_X.TabIndex = 165
        Me.Combo_pic_X.Text = "200"
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(757, 190)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(49, 22)
        Me.ComboBox3.TabIndex = 164
        Me.ComboBox3.Text = "JPEG"
        '
        'Btn_SenOunt
        '
        Me.Btn_SenOunt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SenOunt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SenOunt.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_SenOunt.Appearance.Options.UseFont = True
        Me.Btn_SenOunt.Appearance.Options.UseForeColor = True
        Me.Btn_SenOunt.ImageOptions.Image = My.Resources.importimage_16x16
        Me.Btn_SenOunt.Location = New System.Drawing.Point(578, 134)
        Me.Btn_SenOunt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_SenOunt.Name = "Btn_SenOunt"
        Me.Btn_SenOunt.Size = New System.Drawing.Size(77, 28)
        Me.Btn_SenOunt.TabIndex = 24
        Me.Btn_SenOunt.Text = "ส่งออก"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.ImageOptions.Image = My.Resources.clear_16x16
        Me.Btn_Delete.Location = New System.Drawing.Point(578, 94)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(77, 28)
        Me.Btn_Delete.TabIndex = 23
        Me.Btn_Delete.Text = "ลบออก"
        '
        'Btn_AdNew
        '
        Me.Btn_AdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AdNew.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AdNew.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AdNew.Appearance.Options.UseFont = True
        Me.Btn_AdNew.Appearance.Options.UseForeColor = True
        Me.Btn_AdNew.ImageOptions.Image = My.Resources.insertfloatingobjectimage_16x16
        Me.Btn_AdNew.Location = New System.Drawing.Point(578, 54)
        Me.Btn_AdNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_AdNew.Name = "Btn_AdNew"
        Me.Btn_AdNew.Size = New System.Drawing.Size(77, 28)
        Me.Btn_AdNew.TabIndex = 11
        Me.Btn_AdNew.Text = "เลือก"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(672, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(137, 149)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "รูปภาพโลโก้"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(131, 127)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'frm_ShopAdnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 382)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frm_ShopAdnew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ข้อมูลหน้าร้าน"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.TabNavigationPage1.PerformLayout()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.TabNavigationPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Shop_EmailPass As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_pic_Y As ComboBox
    Friend WithEvents Combo_pic_X As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Btn_SenOunt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_AdNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Txt_Shop_TaxID As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Email As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Phone As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Add2 As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Add As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Txt_Shop_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_NameEN As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_AddEN As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Add2EN As TextBox
End Class
