<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Storage_Panal_Ad_Cut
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Storage_Panal_Ad_Cut))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Search_Prd = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Close_frm = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Reset_Get_Data = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Setting = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioButton3_BottomUp = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Top_Dow = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_Left_Ligth = New System.Windows.Forms.RadioButton()
        Me.GroupZ1 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl4 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ4 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl3 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ2 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ5 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupZ3 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl5 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupZ6 = New DevExpress.XtraEditors.GroupControl()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_Adstore = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_Setting_But = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lbl_Prd_ID = New System.Windows.Forms.Label()
        Me.Lbl_Prd_Name = New System.Windows.Forms.Label()
        Me.CheckEdit1_Shows_Number = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupZ4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ4.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupZ2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupZ5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupZ3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ3.SuspendLayout()
        CType(Me.GroupZ6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZ6.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CheckEdit1_Shows_Number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1348, 31)
        Me.Lbl_Title.TabIndex = 49
        Me.Lbl_Title.Text = "เลือกตำแหน่งช่องเก็บสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Txt_Search_Prd)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.Btn_Close_frm)
        Me.PanelControl1.Controls.Add(Me.btn_Reset_Get_Data)
        Me.PanelControl1.Controls.Add(Me.Btn_Setting)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 31)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1348, 42)
        Me.PanelControl1.TabIndex = 50
        '
        'Txt_Search_Prd
        '
        Me.Txt_Search_Prd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_Prd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_Prd.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_Prd.Location = New System.Drawing.Point(164, 9)
        Me.Txt_Search_Prd.Name = "Txt_Search_Prd"
        Me.Txt_Search_Prd.Size = New System.Drawing.Size(385, 27)
        Me.Txt_Search_Prd.TabIndex = 254
        Me.Txt_Search_Prd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(29, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl1.TabIndex = 255
        Me.LabelControl1.Text = "เลขช่องเก็บ/ชื่อสินค้า"
        '
        'Btn_Close_frm
        '
        Me.Btn_Close_frm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close_frm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Close_frm.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Close_frm.Appearance.Options.UseFont = True
        Me.Btn_Close_frm.Appearance.Options.UseForeColor = True
        Me.Btn_Close_frm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close_frm.ImageOptions.Image = My.Resources.Resources.cancel_16x16
        Me.Btn_Close_frm.Location = New System.Drawing.Point(1144, 3)
        Me.Btn_Close_frm.Name = "Btn_Close_frm"
        Me.Btn_Close_frm.Size = New System.Drawing.Size(106, 34)
        Me.Btn_Close_frm.TabIndex = 253
        Me.Btn_Close_frm.Text = "ปิดหน้าต่าง"
        '
        'btn_Reset_Get_Data
        '
        Me.btn_Reset_Get_Data.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Reset_Get_Data.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Reset_Get_Data.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Reset_Get_Data.Appearance.Options.UseFont = True
        Me.btn_Reset_Get_Data.Appearance.Options.UseForeColor = True
        Me.btn_Reset_Get_Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Reset_Get_Data.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btn_Reset_Get_Data.Location = New System.Drawing.Point(555, 6)
        Me.btn_Reset_Get_Data.Name = "btn_Reset_Get_Data"
        Me.btn_Reset_Get_Data.Size = New System.Drawing.Size(106, 32)
        Me.btn_Reset_Get_Data.TabIndex = 244
        Me.btn_Reset_Get_Data.Text = "แสดงข้อมูล"
        '
        'Btn_Setting
        '
        Me.Btn_Setting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setting.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Setting.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Setting.Appearance.Options.UseFont = True
        Me.Btn_Setting.Appearance.Options.UseForeColor = True
        Me.Btn_Setting.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Btn_Setting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Setting.ImageOptions.Image = CType(resources.GetObject("Btn_Setting.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Setting.Location = New System.Drawing.Point(1256, 3)
        Me.Btn_Setting.Name = "Btn_Setting"
        Me.Btn_Setting.Size = New System.Drawing.Size(84, 35)
        Me.Btn_Setting.TabIndex = 252
        Me.Btn_Setting.Text = "ตั้งค่า"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.CheckEdit1_Shows_Number)
        Me.GroupControl1.Controls.Add(Me.RadioButton3_BottomUp)
        Me.GroupControl1.Controls.Add(Me.RadioButton2_Top_Dow)
        Me.GroupControl1.Controls.Add(Me.RadioButton1_Left_Ligth)
        Me.GroupControl1.Controls.Add(Me.GroupZ1)
        Me.GroupControl1.Controls.Add(Me.SplitterControl4)
        Me.GroupControl1.Controls.Add(Me.PanelControl3)
        Me.GroupControl1.Controls.Add(Me.SplitterControl3)
        Me.GroupControl1.Controls.Add(Me.PanelControl7)
        Me.GroupControl1.Controls.Add(Me.SplitterControl1)
        Me.GroupControl1.Controls.Add(Me.PanelControl6)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 73)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1348, 595)
        Me.GroupControl1.TabIndex = 51
        Me.GroupControl1.Text = "ห้องที่"
        '
        'RadioButton3_BottomUp
        '
        Me.RadioButton3_BottomUp.AutoSize = True
        Me.RadioButton3_BottomUp.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3_BottomUp.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3_BottomUp.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton3_BottomUp.Location = New System.Drawing.Point(505, 2)
        Me.RadioButton3_BottomUp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3_BottomUp.Name = "RadioButton3_BottomUp"
        Me.RadioButton3_BottomUp.Size = New System.Drawing.Size(169, 21)
        Me.RadioButton3_BottomUp.TabIndex = 253
        Me.RadioButton3_BottomUp.Text = "เรียงช่องเก็บ(ล่าง-บน)"
        Me.RadioButton3_BottomUp.UseVisualStyleBackColor = False
        '
        'RadioButton2_Top_Dow
        '
        Me.RadioButton2_Top_Dow.AutoSize = True
        Me.RadioButton2_Top_Dow.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_Top_Dow.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2_Top_Dow.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton2_Top_Dow.Location = New System.Drawing.Point(303, 2)
        Me.RadioButton2_Top_Dow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_Top_Dow.Name = "RadioButton2_Top_Dow"
        Me.RadioButton2_Top_Dow.Size = New System.Drawing.Size(169, 21)
        Me.RadioButton2_Top_Dow.TabIndex = 252
        Me.RadioButton2_Top_Dow.Text = "เรียงช่องเก็บ(บน-ล่าง)"
        Me.RadioButton2_Top_Dow.UseVisualStyleBackColor = False
        '
        'RadioButton1_Left_Ligth
        '
        Me.RadioButton1_Left_Ligth.AutoSize = True
        Me.RadioButton1_Left_Ligth.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1_Left_Ligth.Checked = True
        Me.RadioButton1_Left_Ligth.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1_Left_Ligth.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton1_Left_Ligth.Location = New System.Drawing.Point(92, 2)
        Me.RadioButton1_Left_Ligth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Left_Ligth.Name = "RadioButton1_Left_Ligth"
        Me.RadioButton1_Left_Ligth.Size = New System.Drawing.Size(176, 21)
        Me.RadioButton1_Left_Ligth.TabIndex = 251
        Me.RadioButton1_Left_Ligth.TabStop = True
        Me.RadioButton1_Left_Ligth.Text = "เรียงช่องเก็บ(ซ้าย-ขวา)"
        Me.RadioButton1_Left_Ligth.UseVisualStyleBackColor = False
        '
        'GroupZ1
        '
        Me.GroupZ1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ1.AppearanceCaption.Options.UseFont = True
        Me.GroupZ1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupZ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ1.Location = New System.Drawing.Point(2, 23)
        Me.GroupZ1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ1.Name = "GroupZ1"
        Me.GroupZ1.Size = New System.Drawing.Size(467, 292)
        Me.GroupZ1.TabIndex = 14
        Me.GroupZ1.Text = "โซนA"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(463, 267)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'SplitterControl4
        '
        Me.SplitterControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitterControl4.Appearance.Options.UseFont = True
        Me.SplitterControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl4.Location = New System.Drawing.Point(2, 315)
        Me.SplitterControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl4.MinExtra = 50
        Me.SplitterControl4.Name = "SplitterControl4"
        Me.SplitterControl4.Size = New System.Drawing.Size(467, 10)
        Me.SplitterControl4.TabIndex = 4
        Me.SplitterControl4.TabStop = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupZ4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 325)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(467, 268)
        Me.PanelControl3.TabIndex = 1
        '
        'GroupZ4
        '
        Me.GroupZ4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ4.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ4.AppearanceCaption.Options.UseFont = True
        Me.GroupZ4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ4.Controls.Add(Me.FlowLayoutPanel4)
        Me.GroupZ4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ4.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ4.Name = "GroupZ4"
        Me.GroupZ4.Size = New System.Drawing.Size(463, 264)
        Me.GroupZ4.TabIndex = 16
        Me.GroupZ4.Text = "โซนD"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.AutoScroll = True
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(459, 239)
        Me.FlowLayoutPanel4.TabIndex = 2
        '
        'SplitterControl3
        '
        Me.SplitterControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl3.Location = New System.Drawing.Point(469, 23)
        Me.SplitterControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl3.Name = "SplitterControl3"
        Me.SplitterControl3.Size = New System.Drawing.Size(10, 570)
        Me.SplitterControl3.TabIndex = 3
        Me.SplitterControl3.TabStop = False
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupZ2)
        Me.PanelControl7.Controls.Add(Me.SplitterControl2)
        Me.PanelControl7.Controls.Add(Me.PanelControl2)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl7.Location = New System.Drawing.Point(479, 23)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(300, 570)
        Me.PanelControl7.TabIndex = 1
        '
        'GroupZ2
        '
        Me.GroupZ2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ2.AppearanceCaption.Options.UseFont = True
        Me.GroupZ2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ2.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupZ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ2.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ2.Name = "GroupZ2"
        Me.GroupZ2.Size = New System.Drawing.Size(296, 288)
        Me.GroupZ2.TabIndex = 15
        Me.GroupZ2.Text = "โซนB"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(292, 263)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl2.Location = New System.Drawing.Point(2, 290)
        Me.SplitterControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(296, 10)
        Me.SplitterControl2.TabIndex = 1
        Me.SplitterControl2.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupZ5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 300)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(296, 268)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupZ5
        '
        Me.GroupZ5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ5.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ5.AppearanceCaption.Options.UseFont = True
        Me.GroupZ5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ5.Controls.Add(Me.FlowLayoutPanel5)
        Me.GroupZ5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ5.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ5.Name = "GroupZ5"
        Me.GroupZ5.Size = New System.Drawing.Size(292, 264)
        Me.GroupZ5.TabIndex = 16
        Me.GroupZ5.Text = "โซนE"
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoScroll = True
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(288, 239)
        Me.FlowLayoutPanel5.TabIndex = 3
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(779, 23)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(10, 570)
        Me.SplitterControl1.TabIndex = 2
        Me.SplitterControl1.TabStop = False
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupZ3)
        Me.PanelControl6.Controls.Add(Me.SplitterControl5)
        Me.PanelControl6.Controls.Add(Me.GroupZ6)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl6.Location = New System.Drawing.Point(789, 23)
        Me.PanelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(557, 570)
        Me.PanelControl6.TabIndex = 1
        '
        'GroupZ3
        '
        Me.GroupZ3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ3.AppearanceCaption.Options.UseFont = True
        Me.GroupZ3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ3.Controls.Add(Me.FlowLayoutPanel3)
        Me.GroupZ3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupZ3.Location = New System.Drawing.Point(2, 2)
        Me.GroupZ3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ3.Name = "GroupZ3"
        Me.GroupZ3.Size = New System.Drawing.Size(553, 288)
        Me.GroupZ3.TabIndex = 16
        Me.GroupZ3.Text = "โซนC"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.AutoScroll = True
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(549, 263)
        Me.FlowLayoutPanel3.TabIndex = 3
        '
        'SplitterControl5
        '
        Me.SplitterControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl5.Location = New System.Drawing.Point(2, 290)
        Me.SplitterControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl5.Name = "SplitterControl5"
        Me.SplitterControl5.Size = New System.Drawing.Size(553, 10)
        Me.SplitterControl5.TabIndex = 18
        Me.SplitterControl5.TabStop = False
        '
        'GroupZ6
        '
        Me.GroupZ6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZ6.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupZ6.AppearanceCaption.Options.UseFont = True
        Me.GroupZ6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupZ6.Controls.Add(Me.FlowLayoutPanel6)
        Me.GroupZ6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupZ6.Location = New System.Drawing.Point(2, 300)
        Me.GroupZ6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupZ6.Name = "GroupZ6"
        Me.GroupZ6.Size = New System.Drawing.Size(553, 268)
        Me.GroupZ6.TabIndex = 17
        Me.GroupZ6.Text = "โซนF"
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.AutoScroll = True
        Me.FlowLayoutPanel6.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(549, 243)
        Me.FlowLayoutPanel6.TabIndex = 3
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_Adstore, Me.Btn_Open_Setting_But})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(316, 80)
        '
        'Btn_Open_Adstore
        '
        Me.Btn_Open_Adstore.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_Adstore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_Adstore.Image = My.Resources.Resources.right_icon1
        Me.Btn_Open_Adstore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Open_Adstore.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Adstore.Name = "Btn_Open_Adstore"
        Me.Btn_Open_Adstore.Size = New System.Drawing.Size(315, 38)
        Me.Btn_Open_Adstore.Text = "1. เพิ่มช่องเก็บสินค้า"
        '
        'Btn_Open_Setting_But
        '
        Me.Btn_Open_Setting_But.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_Setting_But.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_Setting_But.Image = My.Resources.Resources.right_icon1
        Me.Btn_Open_Setting_But.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Setting_But.Name = "Btn_Open_Setting_But"
        Me.Btn_Open_Setting_But.Size = New System.Drawing.Size(315, 38)
        Me.Btn_Open_Setting_But.Text = "2. ตั้งค่าขนาดปุมช่องเก็บสินค้า"
        '
        'Lbl_Prd_ID
        '
        Me.Lbl_Prd_ID.AutoSize = True
        Me.Lbl_Prd_ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Prd_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prd_ID.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Prd_ID.Location = New System.Drawing.Point(326, 8)
        Me.Lbl_Prd_ID.Name = "Lbl_Prd_ID"
        Me.Lbl_Prd_ID.Size = New System.Drawing.Size(95, 18)
        Me.Lbl_Prd_ID.TabIndex = 253
        Me.Lbl_Prd_ID.Text = "Lbl_Prd_ID"
        '
        'Lbl_Prd_Name
        '
        Me.Lbl_Prd_Name.AutoSize = True
        Me.Lbl_Prd_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Prd_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prd_Name.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Prd_Name.Location = New System.Drawing.Point(502, 8)
        Me.Lbl_Prd_Name.Name = "Lbl_Prd_Name"
        Me.Lbl_Prd_Name.Size = New System.Drawing.Size(120, 18)
        Me.Lbl_Prd_Name.TabIndex = 254
        Me.Lbl_Prd_Name.Text = "Lbl_Prd_Name"
        '
        'CheckEdit1_Shows_Number
        '
        Me.CheckEdit1_Shows_Number.Location = New System.Drawing.Point(738, 3)
        Me.CheckEdit1_Shows_Number.Name = "CheckEdit1_Shows_Number"
        Me.CheckEdit1_Shows_Number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1_Shows_Number.Properties.Appearance.ForeColor = System.Drawing.Color.Fuchsia
        Me.CheckEdit1_Shows_Number.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1_Shows_Number.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1_Shows_Number.Properties.Caption = "แสดงรหัสช่องเก็บ"
        Me.CheckEdit1_Shows_Number.Size = New System.Drawing.Size(149, 20)
        Me.CheckEdit1_Shows_Number.TabIndex = 254
        '
        'frm_Storage_Panal_Ad_Cut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1348, 668)
        Me.Controls.Add(Me.Lbl_Prd_Name)
        Me.Controls.Add(Me.Lbl_Prd_ID)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Storage_Panal_Ad_Cut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เลือกช่องเก็บสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupZ4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ4.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupZ2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupZ5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ5.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupZ3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ3.ResumeLayout(False)
        CType(Me.GroupZ6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZ6.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CheckEdit1_Shows_Number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_Reset_Get_Data As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupZ1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SplitterControl4 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupZ4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SplitterControl3 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupZ2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupZ5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupZ3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SplitterControl5 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents GroupZ6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel6 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Btn_Setting As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Adstore As ToolStripMenuItem
    Friend WithEvents Btn_Open_Setting_But As ToolStripMenuItem
    Friend WithEvents Lbl_Prd_ID As Label
    Friend WithEvents Lbl_Prd_Name As Label
    Friend WithEvents RadioButton3_BottomUp As RadioButton
    Friend WithEvents RadioButton2_Top_Dow As RadioButton
    Friend WithEvents RadioButton1_Left_Ligth As RadioButton
    Friend WithEvents Btn_Close_frm As DevExpress.XtraEditors.CheckButton
    Private WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents Txt_Search_Prd As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEdit1_Shows_Number As DevExpress.XtraEditors.CheckEdit
End Class
