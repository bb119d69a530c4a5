<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_image_project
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Search_Project = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Search_Project = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_menu_edit_img = New System.Windows.Forms.Button()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Category_image = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_image_Height = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_image_Width = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_ProjectName = New System.Windows.Forms.Label()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Btn_menu_edit_video = New System.Windows.Forms.Button()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Category_video = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_video_Height = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_video_Width = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_ProjectNameVdo = New System.Windows.Forms.Label()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Search_link = New System.Windows.Forms.TextBox()
        Me.btn_search_link = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_menu_edit_link = New System.Windows.Forms.Button()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Category_Link = New System.Windows.Forms.ComboBox()
        Me.Lbl_ProjectNameLink = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_adNew_image = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_edit_image = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_delete_image = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit_category_image = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_link = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_edit_link = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_link = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Open_link = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_sen_to_EM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit_category_link = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_adNew_video = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_edit_video = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_video = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit_category_video = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown_image_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_image_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown_video_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_video_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.ContextMenuStrip6.SuspendLayout()
        Me.ContextMenuStrip7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1363, 26)
        Me.Lbl_Title.TabIndex = 235
        Me.Lbl_Title.Text = "รูปภาพ/คลิปวีดีโอ/ลิงค์โครงการ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 26)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(292, 597)
        Me.PanelControl1.TabIndex = 236
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 61)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(288, 534)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.Btn_Search_Project)
        Me.GroupControl1.Controls.Add(Me.Txt_Search_Project)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(288, 59)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ค้นหาโครงการ"
        '
        'Btn_Search_Project
        '
        Me.Btn_Search_Project.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Search_Project.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search_Project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_Project.Appearance.Options.UseFont = True
        Me.Btn_Search_Project.Appearance.Options.UseForeColor = True
        Me.Btn_Search_Project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search_Project.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search_Project.Location = New System.Drawing.Point(220, 27)
        Me.Btn_Search_Project.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search_Project.Name = "Btn_Search_Project"
        Me.Btn_Search_Project.Size = New System.Drawing.Size(63, 27)
        Me.Btn_Search_Project.TabIndex = 231
        Me.Btn_Search_Project.Text = "ค้นหา"
        '
        'Txt_Search_Project
        '
        Me.Txt_Search_Project.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_Project.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_Project.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_Project.Location = New System.Drawing.Point(68, 27)
        Me.Txt_Search_Project.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Search_Project.Name = "Txt_Search_Project"
        Me.Txt_Search_Project.Size = New System.Drawing.Size(147, 27)
        Me.Txt_Search_Project.TabIndex = 9
        Me.Txt_Search_Project.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(9, 33)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "โครงการ :"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(292, 26)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 597)
        Me.SplitterControl1.TabIndex = 241
        Me.SplitterControl1.TabStop = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(298, 26)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1065, 597)
        Me.GroupControl2.TabIndex = 242
        Me.GroupControl2.Text = "ข้อมูลรูปภาพและลิงค์ของโครงการ"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 23)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1061, 572)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabPage1.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.Controls.Add(Me.Panel1)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.image_16x16
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1053, 539)
        Me.XtraTabPage1.Text = "1. รูปภาพของโครงการ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1053, 472)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "รูปภาพโครงการ"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 19)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1047, 450)
        Me.FlowLayoutPanel2.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_menu_edit_img)
        Me.Panel1.Controls.Add(Me.LabelControl11)
        Me.Panel1.Controls.Add(Me.Combo_Category_image)
        Me.Panel1.Controls.Add(Me.NumericUpDown_image_Height)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_image_Width)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.Lbl_ProjectName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1053, 67)
        Me.Panel1.TabIndex = 2
        '
        'Btn_menu_edit_img
        '
        Me.Btn_menu_edit_img.Image = My.Resources.Resources.listbullets_righttoleft_16x16
        Me.Btn_menu_edit_img.Location = New System.Drawing.Point(5, 36)
        Me.Btn_menu_edit_img.Name = "Btn_menu_edit_img"
        Me.Btn_menu_edit_img.Size = New System.Drawing.Size(30, 25)
        Me.Btn_menu_edit_img.TabIndex = 309
        Me.Btn_menu_edit_img.UseVisualStyleBackColor = True
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(45, 41)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl11.TabIndex = 307
        Me.LabelControl11.Text = "หมวดหมู่ภาพ :"
        '
        'Combo_Category_image
        '
        Me.Combo_Category_image.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Category_image.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Category_image.BackColor = System.Drawing.Color.White
        Me.Combo_Category_image.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Category_image.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Category_image.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Category_image.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Category_image.FormattingEnabled = True
        Me.Combo_Category_image.Location = New System.Drawing.Point(127, 35)
        Me.Combo_Category_image.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Category_image.Name = "Combo_Category_image"
        Me.Combo_Category_image.Size = New System.Drawing.Size(336, 26)
        Me.Combo_Category_image.TabIndex = 306
        '
        'NumericUpDown_image_Height
        '
        Me.NumericUpDown_image_Height.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_image_Height.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_image_Height.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_image_Height.Location = New System.Drawing.Point(986, 31)
        Me.NumericUpDown_image_Height.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.NumericUpDown_image_Height.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NumericUpDown_image_Height.Minimum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown_image_Height.Name = "NumericUpDown_image_Height"
        Me.NumericUpDown_image_Height.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_image_Height.TabIndex = 287
        Me.NumericUpDown_image_Height.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_image_Height.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(921, 33)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl2.TabIndex = 286
        Me.LabelControl2.Text = "ความสูง :"
        '
        'NumericUpDown_image_Width
        '
        Me.NumericUpDown_image_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_image_Width.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_image_Width.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_image_Width.Location = New System.Drawing.Point(986, 4)
        Me.NumericUpDown_image_Width.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.NumericUpDown_image_Width.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_image_Width.Minimum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown_image_Width.Name = "NumericUpDown_image_Width"
        Me.NumericUpDown_image_Width.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_image_Width.TabIndex = 285
        Me.NumericUpDown_image_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_image_Width.Value = New Decimal(New Integer() {400, 0, 0, 0})
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(907, 6)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl5.TabIndex = 283
        Me.LabelControl5.Text = "ความกว้าง :"
        '
        'Lbl_ProjectName
        '
        Me.Lbl_ProjectName.AutoSize = True
        Me.Lbl_ProjectName.Font = New System.Drawing.Font("LilyUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ProjectName.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ProjectName.Location = New System.Drawing.Point(7, 6)
        Me.Lbl_ProjectName.Name = "Lbl_ProjectName"
        Me.Lbl_ProjectName.Size = New System.Drawing.Size(102, 28)
        Me.Lbl_ProjectName.TabIndex = 0
        Me.Lbl_ProjectName.Text = "ชื่อโครงการ"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.XtraTabPage3.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage3.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage3.Controls.Add(Me.Panel3)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.video_16x16
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1053, 539)
        Me.XtraTabPage3.Text = "2. คลิปวิดีโอโครงการ"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel3)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1053, 472)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "คลิปวิดีโอโครงการ"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.AutoScroll = True
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(3, 19)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(1047, 450)
        Me.FlowLayoutPanel3.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Btn_menu_edit_video)
        Me.Panel3.Controls.Add(Me.LabelControl6)
        Me.Panel3.Controls.Add(Me.Combo_Category_video)
        Me.Panel3.Controls.Add(Me.NumericUpDown_video_Height)
        Me.Panel3.Controls.Add(Me.LabelControl7)
        Me.Panel3.Controls.Add(Me.NumericUpDown_video_Width)
        Me.Panel3.Controls.Add(Me.LabelControl8)
        Me.Panel3.Controls.Add(Me.Lbl_ProjectNameVdo)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1053, 67)
        Me.Panel3.TabIndex = 3
        '
        'Btn_menu_edit_video
        '
        Me.Btn_menu_edit_video.Image = My.Resources.Resources.listbullets_righttoleft_16x16
        Me.Btn_menu_edit_video.Location = New System.Drawing.Point(5, 36)
        Me.Btn_menu_edit_video.Name = "Btn_menu_edit_video"
        Me.Btn_menu_edit_video.Size = New System.Drawing.Size(30, 25)
        Me.Btn_menu_edit_video.TabIndex = 309
        Me.Btn_menu_edit_video.UseVisualStyleBackColor = True
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(45, 41)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl6.TabIndex = 307
        Me.LabelControl6.Text = "หมวดหมู่ภาพ :"
        '
        'Combo_Category_video
        '
        Me.Combo_Category_video.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Category_video.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Category_video.BackColor = System.Drawing.Color.White
        Me.Combo_Category_video.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Category_video.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Category_video.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Category_video.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Category_video.FormattingEnabled = True
        Me.Combo_Category_video.Location = New System.Drawing.Point(127, 35)
        Me.Combo_Category_video.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Category_video.Name = "Combo_Category_video"
        Me.Combo_Category_video.Size = New System.Drawing.Size(336, 26)
        Me.Combo_Category_video.TabIndex = 306
        '
        'NumericUpDown_video_Height
        '
        Me.NumericUpDown_video_Height.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_video_Height.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_video_Height.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_video_Height.Location = New System.Drawing.Point(986, 31)
        Me.NumericUpDown_video_Height.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.NumericUpDown_video_Height.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NumericUpDown_video_Height.Minimum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown_video_Height.Name = "NumericUpDown_video_Height"
        Me.NumericUpDown_video_Height.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_video_Height.TabIndex = 287
        Me.NumericUpDown_video_Height.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_video_Height.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(921, 33)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl7.TabIndex = 286
        Me.LabelControl7.Text = "ความสูง :"
        '
        'NumericUpDown_video_Width
        '
        Me.NumericUpDown_video_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_video_Width.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_video_Width.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_video_Width.Location = New System.Drawing.Point(986, 4)
        Me.NumericUpDown_video_Width.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.NumericUpDown_video_Width.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_video_Width.Minimum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown_video_Width.Name = "NumericUpDown_video_Width"
        Me.NumericUpDown_video_Width.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_video_Width.TabIndex = 285
        Me.NumericUpDown_video_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_video_Width.Value = New Decimal(New Integer() {400, 0, 0, 0})
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(907, 6)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl8.TabIndex = 283
        Me.LabelControl8.Text = "ความกว้าง :"
        '
        'Lbl_ProjectNameVdo
        '
        Me.Lbl_ProjectNameVdo.AutoSize = True
        Me.Lbl_ProjectNameVdo.Font = New System.Drawing.Font("LilyUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ProjectNameVdo.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ProjectNameVdo.Location = New System.Drawing.Point(7, 6)
        Me.Lbl_ProjectNameVdo.Name = "Lbl_ProjectNameVdo"
        Me.Lbl_ProjectNameVdo.Size = New System.Drawing.Size(102, 28)
        Me.Lbl_ProjectNameVdo.TabIndex = 0
        Me.Lbl_ProjectNameVdo.Text = "ชื่อโครงการ"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage2.Controls.Add(Me.DataGridView1)
        Me.XtraTabPage2.Controls.Add(Me.Panel2)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.publish_16x16
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1053, 539)
        Me.XtraTabPage2.Text = "3. ลิงค์ของโครงการ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.Column18, Me.DataGridViewTextBoxColumn1, Me.Column1, Me.Column2, Me.Column3})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 70)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 30
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1053, 469)
        Me.DataGridView1.TabIndex = 2
        '
        'DataGridViewButtonColumn1
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewButtonColumn1.FillWeight = 50.0!
        Me.DataGridViewButtonColumn1.HeaderText = "..."
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Text = "..."
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        '
        'Column18
        '
        Me.Column18.FillWeight = 50.0!
        Me.Column18.HeaderText = "link_id"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "หมวดหมู่"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "รายละเอียดลิงค์"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "ลิงค์ใช้งาน"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelControl4)
        Me.Panel2.Controls.Add(Me.Txt_Search_link)
        Me.Panel2.Controls.Add(Me.btn_search_link)
        Me.Panel2.Controls.Add(Me.Btn_menu_edit_link)
        Me.Panel2.Controls.Add(Me.LabelControl3)
        Me.Panel2.Controls.Add(Me.Combo_Category_Link)
        Me.Panel2.Controls.Add(Me.Lbl_ProjectNameLink)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1053, 70)
        Me.Panel2.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(394, 40)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl4.TabIndex = 315
        Me.LabelControl4.Text = "รายละเอียดลิงค์ :"
        '
        'Txt_Search_link
        '
        Me.Txt_Search_link.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_link.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_link.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_link.Location = New System.Drawing.Point(493, 34)
        Me.Txt_Search_link.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Search_link.Name = "Txt_Search_link"
        Me.Txt_Search_link.Size = New System.Drawing.Size(429, 27)
        Me.Txt_Search_link.TabIndex = 310
        Me.Txt_Search_link.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_search_link
        '
        Me.btn_search_link.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_search_link.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_search_link.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_search_link.Appearance.Options.UseFont = True
        Me.btn_search_link.Appearance.Options.UseForeColor = True
        Me.btn_search_link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_search_link.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btn_search_link.Location = New System.Drawing.Point(937, 34)
        Me.btn_search_link.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_search_link.Name = "btn_search_link"
        Me.btn_search_link.Size = New System.Drawing.Size(63, 27)
        Me.btn_search_link.TabIndex = 314
        Me.btn_search_link.Text = "ค้นหา"
        '
        'Btn_menu_edit_link
        '
        Me.Btn_menu_edit_link.Image = My.Resources.Resources.listbullets_righttoleft_16x16
        Me.Btn_menu_edit_link.Location = New System.Drawing.Point(5, 36)
        Me.Btn_menu_edit_link.Name = "Btn_menu_edit_link"
        Me.Btn_menu_edit_link.Size = New System.Drawing.Size(30, 25)
        Me.Btn_menu_edit_link.TabIndex = 313
        Me.Btn_menu_edit_link.UseVisualStyleBackColor = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(45, 41)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl3.TabIndex = 312
        Me.LabelControl3.Text = "หมวดหมู่ลิงค์ :"
        '
        'Combo_Category_Link
        '
        Me.Combo_Category_Link.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Category_Link.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Category_Link.BackColor = System.Drawing.Color.White
        Me.Combo_Category_Link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Category_Link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Category_Link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Category_Link.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Category_Link.FormattingEnabled = True
        Me.Combo_Category_Link.Location = New System.Drawing.Point(127, 35)
        Me.Combo_Category_Link.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Category_Link.Name = "Combo_Category_Link"
        Me.Combo_Category_Link.Size = New System.Drawing.Size(242, 26)
        Me.Combo_Category_Link.TabIndex = 311
        '
        'Lbl_ProjectNameLink
        '
        Me.Lbl_ProjectNameLink.AutoSize = True
        Me.Lbl_ProjectNameLink.Font = New System.Drawing.Font("LilyUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ProjectNameLink.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ProjectNameLink.Location = New System.Drawing.Point(7, 6)
        Me.Lbl_ProjectNameLink.Name = "Lbl_ProjectNameLink"
        Me.Lbl_ProjectNameLink.Size = New System.Drawing.Size(102, 28)
        Me.Lbl_ProjectNameLink.TabIndex = 310
        Me.Lbl_ProjectNameLink.Text = "ชื่อโครงการ"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_adNew_image, Me.Btn_edit_image, Me.Btn_delete_image})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(208, 118)
        '
        'btn_adNew_image
        '
        Me.btn_adNew_image.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_adNew_image.ForeColor = System.Drawing.Color.Blue
        Me.btn_adNew_image.Image = My.Resources.Resources.image_32x32
        Me.btn_adNew_image.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_adNew_image.Name = "btn_adNew_image"
        Me.btn_adNew_image.Size = New System.Drawing.Size(207, 38)
        Me.btn_adNew_image.Text = "1. +เพิ่มรูปภาพ"
        '
        'Btn_edit_image
        '
        Me.Btn_edit_image.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_edit_image.ForeColor = System.Drawing.Color.Red
        Me.Btn_edit_image.Image = My.Resources.Resources.edit_32x32
        Me.Btn_edit_image.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_edit_image.Name = "Btn_edit_image"
        Me.Btn_edit_image.Size = New System.Drawing.Size(207, 38)
        Me.Btn_edit_image.Text = "2. แก้ไขรูปภาพ"
        '
        'Btn_delete_image
        '
        Me.Btn_delete_image.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_delete_image.ForeColor = System.Drawing.Color.Red
        Me.Btn_delete_image.Image = My.Resources.Resources.clear_32x32
        Me.Btn_delete_image.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_delete_image.Name = "Btn_delete_image"
        Me.Btn_delete_image.Size = New System.Drawing.Size(207, 38)
        Me.Btn_delete_image.Text = "3. ลบรูปภาพ"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit_category_image})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(244, 42)
        '
        'btn_edit_category_image
        '
        Me.btn_edit_category_image.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_category_image.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_category_image.Image = My.Resources.Resources.edit_32x32
        Me.btn_edit_category_image.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit_category_image.Name = "btn_edit_category_image"
        Me.btn_edit_category_image.Size = New System.Drawing.Size(243, 38)
        Me.btn_edit_category_image.Text = "1. แก้ไขชื่อหมวดหมู่ภาพ"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_link, Me.btn_edit_link, Me.btn_delete_link})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(189, 118)
        '
        'btn_ad_link
        '
        Me.btn_ad_link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_link.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_link.Image = My.Resources.Resources.saveas_32x32
        Me.btn_ad_link.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_link.Name = "btn_ad_link"
        Me.btn_ad_link.Size = New System.Drawing.Size(188, 38)
        Me.btn_ad_link.Text = "1. + บันทึกลิงค์"
        '
        'btn_edit_link
        '
        Me.btn_edit_link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_link.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_link.Image = My.Resources.Resources.trackingchanges_accept_32x32
        Me.btn_edit_link.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit_link.Name = "btn_edit_link"
        Me.btn_edit_link.Size = New System.Drawing.Size(188, 38)
        Me.btn_edit_link.Text = "2. แก้ไขลิงค์"
        '
        'btn_delete_link
        '
        Me.btn_delete_link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_link.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_link.Image = My.Resources.Resources.clear_32x32
        Me.btn_delete_link.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_link.Name = "btn_delete_link"
        Me.btn_delete_link.Size = New System.Drawing.Size(188, 38)
        Me.btn_delete_link.Text = "3. ลบลิงค์ออก"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Open_link, Me.btn_sen_to_EM})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(239, 80)
        '
        'btn_Open_link
        '
        Me.btn_Open_link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Open_link.ForeColor = System.Drawing.Color.Blue
        Me.btn_Open_link.Image = My.Resources.Resources.publish_32x32
        Me.btn_Open_link.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Open_link.Name = "btn_Open_link"
        Me.btn_Open_link.Size = New System.Drawing.Size(238, 38)
        Me.btn_Open_link.Text = "1. เปิดลิงค์ไปยังเว็บไซต์"
        '
        'btn_sen_to_EM
        '
        Me.btn_sen_to_EM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sen_to_EM.ForeColor = System.Drawing.Color.Blue
        Me.btn_sen_to_EM.Image = My.Resources.Resources.Line_pic
        Me.btn_sen_to_EM.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_sen_to_EM.Name = "btn_sen_to_EM"
        Me.btn_sen_to_EM.Size = New System.Drawing.Size(238, 38)
        Me.btn_sen_to_EM.Text = "2. ส่งลิงค์นี้ไปยัง พนง."
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit_category_link})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(242, 42)
        '
        'btn_edit_category_link
        '
        Me.btn_edit_category_link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_category_link.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_category_link.Image = My.Resources.Resources.edit_32x32
        Me.btn_edit_category_link.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit_category_link.Name = "btn_edit_category_link"
        Me.btn_edit_category_link.Size = New System.Drawing.Size(241, 38)
        Me.btn_edit_category_link.Text = "1. แก้ไขชื่อหมวดหมู่ลิงค์"
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_adNew_video, Me.btn_edit_video, Me.btn_delete_video})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(232, 118)
        '
        'btn_adNew_video
        '
        Me.btn_adNew_video.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_adNew_video.ForeColor = System.Drawing.Color.Blue
        Me.btn_adNew_video.Image = My.Resources.Resources.image_32x32
        Me.btn_adNew_video.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_adNew_video.Name = "btn_adNew_video"
        Me.btn_adNew_video.Size = New System.Drawing.Size(231, 38)
        Me.btn_adNew_video.Text = "1. +เพิ่มคลิปวีดีโอ"
        '
        'btn_edit_video
        '
        Me.btn_edit_video.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_edit_video.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_video.Image = My.Resources.Resources.edit_32x32
        Me.btn_edit_video.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit_video.Name = "btn_edit_video"
        Me.btn_edit_video.Size = New System.Drawing.Size(231, 38)
        Me.btn_edit_video.Text = "2. เปลี่ยนคลิปวีดีโอ"
        '
        'btn_delete_video
        '
        Me.btn_delete_video.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_delete_video.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_video.Image = My.Resources.Resources.clear_32x32
        Me.btn_delete_video.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_video.Name = "btn_delete_video"
        Me.btn_delete_video.Size = New System.Drawing.Size(231, 38)
        Me.btn_delete_video.Text = "3. ลบคลิปวีดีโอ"
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit_category_video})
        Me.ContextMenuStrip7.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip7.Size = New System.Drawing.Size(249, 42)
        '
        'btn_edit_category_video
        '
        Me.btn_edit_category_video.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_category_video.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_category_video.Image = My.Resources.Resources.edit_32x32
        Me.btn_edit_category_video.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit_category_video.Name = "btn_edit_category_video"
        Me.btn_edit_category_video.Size = New System.Drawing.Size(248, 38)
        Me.btn_edit_category_video.Text = "1. แก้ไขชื่อหมวดหมู่วีดีโอ"
        '
        'frm_image_project
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1363, 623)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_image_project"
        Me.Text = "ภาพ/วีดีโอ/ลิงค์โครงการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown_image_Height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_image_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown_video_Height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_video_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.ContextMenuStrip7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Search_Project As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Search_Project As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Lbl_ProjectName As Label
    Friend WithEvents NumericUpDown_image_Width As NumericUpDown
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NumericUpDown_image_Height As NumericUpDown
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_edit_image As ToolStripMenuItem
    Friend WithEvents Btn_delete_image As ToolStripMenuItem
    Friend WithEvents btn_adNew_image As ToolStripMenuItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Category_image As ComboBox
    Friend WithEvents Btn_menu_edit_img As Button
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents btn_edit_category_image As ToolStripMenuItem
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Btn_menu_edit_link As Button
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Category_Link As ComboBox
    Friend WithEvents Lbl_ProjectNameLink As Label
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents btn_ad_link As ToolStripMenuItem
    Friend WithEvents btn_edit_link As ToolStripMenuItem
    Friend WithEvents btn_delete_link As ToolStripMenuItem
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewLinkColumn
    Friend WithEvents ContextMenuStrip4 As ContextMenuStrip
    Friend WithEvents btn_Open_link As ToolStripMenuItem
    Friend WithEvents btn_sen_to_EM As ToolStripMenuItem
    Friend WithEvents btn_search_link As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Search_link As TextBox
    Friend WithEvents ContextMenuStrip5 As ContextMenuStrip
    Friend WithEvents btn_edit_category_link As ToolStripMenuItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Btn_menu_edit_video As Button
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Category_video As ComboBox
    Friend WithEvents NumericUpDown_video_Height As NumericUpDown
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NumericUpDown_video_Width As NumericUpDown
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_ProjectNameVdo As Label
    Friend WithEvents ContextMenuStrip6 As ContextMenuStrip
    Friend WithEvents btn_adNew_video As ToolStripMenuItem
    Friend WithEvents btn_edit_video As ToolStripMenuItem
    Friend WithEvents btn_delete_video As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip7 As ContextMenuStrip
    Friend WithEvents btn_edit_category_video As ToolStripMenuItem
End Class
