<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Customer_Group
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Customer_Group))
        Me.txt_Edit_Grp_Name = New System.Windows.Forms.TextBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Edit_Grp_iD = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Edit_Discount_Persen = New System.Windows.Forms.ComboBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Ad_Grp_Name = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Discount_Persen = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Delete_Grp_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.btn_Delete = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        CType(Me.GroupControl3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl3.SuspendLayout
        CType(Me.GroupControl2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl2.SuspendLayout
        CType(Me.GroupControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl1.SuspendLayout
        CType(Me.GroupControl4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl4.SuspendLayout
        CType(Me.PanelControl2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelControl2.SuspendLayout
        CType(Me.PanelControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelControl1.SuspendLayout
        Me.SuspendLayout
        '
        'txt_Edit_Grp_Name
        '
        Me.txt_Edit_Grp_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Edit_Grp_Name.Location = New System.Drawing.Point(113, 42)
        Me.txt_Edit_Grp_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_Grp_Name.Name = "txt_Edit_Grp_Name"
        Me.txt_Edit_Grp_Name.Size = New System.Drawing.Size(186, 27)
        Me.txt_Edit_Grp_Name.TabIndex = 14
        Me.txt_Edit_Grp_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Lbl_Edit_Grp_iD)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.Combo_Edit_Discount_Persen)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.btn_Edit)
        Me.GroupControl3.Controls.Add(Me.txt_Edit_Grp_Name)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Location = New System.Drawing.Point(8, 188)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(341, 172)
        Me.GroupControl3.TabIndex = 14
        Me.GroupControl3.Text = "แก้ไข กลุ่มลูกค้า"
        '
        'Lbl_Edit_Grp_iD
        '
        Me.Lbl_Edit_Grp_iD.Appearance.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Lbl_Edit_Grp_iD.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Edit_Grp_iD.Location = New System.Drawing.Point(23, 27)
        Me.Lbl_Edit_Grp_iD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Edit_Grp_iD.Name = "Lbl_Edit_Grp_iD"
        Me.Lbl_Edit_Grp_iD.Size = New System.Drawing.Size(39, 18)
        Me.Lbl_Edit_Grp_iD.TabIndex = 52
        Me.Lbl_Edit_Grp_iD.Text = "Gr_ID"
        Me.Lbl_Edit_Grp_iD.Visible = false
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Location = New System.Drawing.Point(266, 84)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(19, 23)
        Me.LabelControl7.TabIndex = 51
        Me.LabelControl7.Text = "%"
        '
        'Combo_Edit_Discount_Persen
        '
        Me.Combo_Edit_Discount_Persen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Edit_Discount_Persen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Edit_Discount_Persen.BackColor = System.Drawing.Color.White
        Me.Combo_Edit_Discount_Persen.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Combo_Edit_Discount_Persen.ForeColor = System.Drawing.Color.Black
        Me.Combo_Edit_Discount_Persen.FormattingEnabled = true
        Me.Combo_Edit_Discount_Persen.Location = New System.Drawing.Point(112, 78)
        Me.Combo_Edit_Discount_Persen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Edit_Discount_Persen.Name = "Combo_Edit_Discount_Persen"
        Me.Combo_Edit_Discount_Persen.Size = New System.Drawing.Size(143, 27)
        Me.Combo_Edit_Discount_Persen.TabIndex = 50
        Me.Combo_Edit_Discount_Persen.Tag = ""
        Me.Combo_Edit_Discount_Persen.Text = "0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Location = New System.Drawing.Point(7, 81)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(99, 21)
        Me.LabelControl8.TabIndex = 49
        Me.LabelControl8.Text = "ส่วนลดท้ายบิล"
        '
        'btn_Edit
        '
        Me.btn_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_Edit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Edit.Appearance.Options.UseFont = true
        Me.btn_Edit.Appearance.Options.UseForeColor = true
        Me.btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"),System.Drawing.Image)
        Me.btn_Edit.Location = New System.Drawing.Point(112, 126)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(145, 28)
        Me.btn_Edit.TabIndex = 15
        Me.btn_Edit.Text = "แก้ไขข้อมูล"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Location = New System.Drawing.Point(15, 45)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 21)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "ชื่อกลุ่มลูกค้า"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl2.Location = New System.Drawing.Point(20, 42)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 21)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "ชื่อกลุ่มลูกค้า"
        '
        'txt_Ad_Grp_Name
        '
        Me.txt_Ad_Grp_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Ad_Grp_Name.Location = New System.Drawing.Point(114, 42)
        Me.txt_Ad_Grp_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Ad_Grp_Name.Name = "txt_Ad_Grp_Name"
        Me.txt_Ad_Grp_Name.Size = New System.Drawing.Size(187, 27)
        Me.txt_Ad_Grp_Name.TabIndex = 12
        Me.txt_Ad_Grp_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.Combo_Discount_Persen)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.btn_Save)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.txt_Ad_Grp_Name)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(343, 178)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "เพิ่ม กลุ่มลูกค้า"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl6.Location = New System.Drawing.Point(269, 94)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(19, 23)
        Me.LabelControl6.TabIndex = 48
        Me.LabelControl6.Text = "%"
        '
        'Combo_Discount_Persen
        '
        Me.Combo_Discount_Persen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Discount_Persen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Discount_Persen.BackColor = System.Drawing.Color.White
        Me.Combo_Discount_Persen.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Combo_Discount_Persen.ForeColor = System.Drawing.Color.Black
        Me.Combo_Discount_Persen.FormattingEnabled = true
        Me.Combo_Discount_Persen.Location = New System.Drawing.Point(115, 87)
        Me.Combo_Discount_Persen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Discount_Persen.Name = "Combo_Discount_Persen"
        Me.Combo_Discount_Persen.Size = New System.Drawing.Size(143, 27)
        Me.Combo_Discount_Persen.TabIndex = 47
        Me.Combo_Discount_Persen.Tag = ""
        Me.Combo_Discount_Persen.Text = "0.00"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl5.Location = New System.Drawing.Point(10, 93)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(99, 21)
        Me.LabelControl5.TabIndex = 14
        Me.LabelControl5.Text = "ส่วนลดท้ายบิล"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Save.Appearance.Options.UseFont = true
        Me.btn_Save.Appearance.Options.UseForeColor = true
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.Image = CType(resources.GetObject("btn_Save.Image"),System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(114, 130)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(145, 28)
        Me.btn_Save.TabIndex = 11
        Me.btn_Save.Text = "เพิ่มข้อมูล"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ชื่อกลุ่มลูกค้า"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 200
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 30
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ListView1.FullRowSelect = true
        Me.ListView1.GridLines = true
        Me.ListView1.HoverSelection = true
        Me.ListView1.Location = New System.Drawing.Point(2, 24)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(543, 498)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = false
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ส่วนลดตามกลุ่มลูกค้า"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 140
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(356, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(547, 524)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ข้อมูลหน่วยนับ"
        '
        'txt_Delete_Grp_Name
        '
        Me.txt_Delete_Grp_Name.Enabled = false
        Me.txt_Delete_Grp_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Delete_Grp_Name.Location = New System.Drawing.Point(112, 43)
        Me.txt_Delete_Grp_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Delete_Grp_Name.Name = "txt_Delete_Grp_Name"
        Me.txt_Delete_Grp_Name.Size = New System.Drawing.Size(187, 27)
        Me.txt_Delete_Grp_Name.TabIndex = 14
        Me.txt_Delete_Grp_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Location = New System.Drawing.Point(17, 46)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(89, 21)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "ชื่อกลุ่มลูกค้า"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btn_Delete)
        Me.GroupControl4.Controls.Add(Me.txt_Delete_Grp_Name)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 368)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(341, 148)
        Me.GroupControl4.TabIndex = 15
        Me.GroupControl4.Text = "ลบ กลุ่มลูกค้า"
        '
        'btn_Delete
        '
        Me.btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Delete.Appearance.Options.UseFont = true
        Me.btn_Delete.Appearance.Options.UseForeColor = true
        Me.btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Delete.Image = CType(resources.GetObject("btn_Delete.Image"),System.Drawing.Image)
        Me.btn_Delete.Location = New System.Drawing.Point(128, 95)
        Me.btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(145, 28)
        Me.btn_Delete.TabIndex = 15
        Me.btn_Delete.Text = "ลบข้อมูล"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 39)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(905, 528)
        Me.PanelControl2.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(346, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 21)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "ค้นหาข้อมูล"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Search.Location = New System.Drawing.Point(428, 6)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(245, 27)
        Me.txt_Search.TabIndex = 9
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(905, 39)
        Me.PanelControl1.TabIndex = 2
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = true
        Me.CheckButton1.Appearance.Options.UseForeColor = true
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"),System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(681, 5)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(76, 27)
        Me.CheckButton1.TabIndex = 17
        Me.CheckButton1.Text = "Reset"
        '
        'frm_Customer_Group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 567)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Customer_Group"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการกลุ่มลูกค้า"
        CType(Me.GroupControl3,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl3.ResumeLayout(false)
        Me.GroupControl3.PerformLayout
        CType(Me.GroupControl2,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl2.ResumeLayout(false)
        Me.GroupControl2.PerformLayout
        CType(Me.GroupControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl1.ResumeLayout(false)
        CType(Me.GroupControl4,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl4.ResumeLayout(false)
        Me.GroupControl4.PerformLayout
        CType(Me.PanelControl2,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl2.ResumeLayout(false)
        CType(Me.PanelControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl1.ResumeLayout(false)
        Me.PanelControl1.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents btn_Edit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Edit_Grp_Name As TextBox
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Ad_Grp_Name As TextBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ListView1 As ListView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btn_Delete As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Delete_Grp_Name As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Edit_Discount_Persen As ComboBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Discount_Persen As ComboBox
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents Lbl_Edit_Grp_iD As DevExpress.XtraEditors.LabelControl
End Class
