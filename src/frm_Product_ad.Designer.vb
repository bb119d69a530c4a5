<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Type = New System.Windows.Forms.ComboBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Price_Cos_max = New System.Windows.Forms.TextBox()
        Me.btn_edit_groupName = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Unit = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_Price_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Bran = New System.Windows.Forms.ComboBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Price_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_ON_OFF = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_GroupName = New System.Windows.Forms.ComboBox()
        Me.Txt_Line_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Detail = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Txt_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(579, 20)
        Me.Lbl_Title.TabIndex = 44
        Me.Lbl_Title.Text = "จัดการวัสดุ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.Txt_Prd_Type)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 389)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(579, 67)
        Me.PanelControl1.TabIndex = 45
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(201, 13)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(170, 38)
        Me.btn_Save.TabIndex = 9
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(24, 30)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl5.TabIndex = 223
        Me.LabelControl5.Text = "ชนิด :"
        Me.LabelControl5.Visible = False
        '
        'Txt_Prd_Type
        '
        Me.Txt_Prd_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Type.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Prd_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Prd_Type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Type.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Type.FormattingEnabled = True
        Me.Txt_Prd_Type.Items.AddRange(New Object() {"เก็บสต็อก", "ไม่เก็บสต็อก"})
        Me.Txt_Prd_Type.Location = New System.Drawing.Point(72, 27)
        Me.Txt_Prd_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Type.Name = "Txt_Prd_Type"
        Me.Txt_Prd_Type.Size = New System.Drawing.Size(73, 24)
        Me.Txt_Prd_Type.TabIndex = 222
        Me.Txt_Prd_Type.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(579, 369)
        Me.PanelControl2.TabIndex = 46
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Price_Cos_max)
        Me.GroupBox1.Controls.Add(Me.btn_edit_groupName)
        Me.GroupBox1.Controls.Add(Me.LabelControl13)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Unit)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Price_Sale)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Bran)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Price_Cos)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_ON_OFF)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_GroupName)
        Me.GroupBox1.Controls.Add(Me.Txt_Line_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Detail)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Reset)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(555, 350)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลสินค้า"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(261, 278)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl6.TabIndex = 228
        Me.LabelControl6.Text = "เพดานสูงสุด :"
        '
        'Txt_Prd_Price_Cos_max
        '
        Me.Txt_Prd_Price_Cos_max.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price_Cos_max.Location = New System.Drawing.Point(341, 273)
        Me.Txt_Prd_Price_Cos_max.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Price_Cos_max.Name = "Txt_Prd_Price_Cos_max"
        Me.Txt_Prd_Price_Cos_max.Size = New System.Drawing.Size(146, 26)
        Me.Txt_Prd_Price_Cos_max.TabIndex = 8
        Me.Txt_Prd_Price_Cos_max.Text = "0.00"
        '
        'btn_edit_groupName
        '
        Me.btn_edit_groupName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_groupName.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btn_edit_groupName.Appearance.Options.UseFont = True
        Me.btn_edit_groupName.Appearance.Options.UseForeColor = True
        Me.btn_edit_groupName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit_groupName.ImageOptions.Image = My.Resources.Resources.replace_16x161
        Me.btn_edit_groupName.Location = New System.Drawing.Point(494, 152)
        Me.btn_edit_groupName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_edit_groupName.Name = "btn_edit_groupName"
        Me.btn_edit_groupName.Size = New System.Drawing.Size(60, 22)
        Me.btn_edit_groupName.TabIndex = 226
        Me.btn_edit_groupName.Text = "เปลี่ยน"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(19, 309)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl13.TabIndex = 224
        Me.LabelControl13.Text = "ค่าแรง / หน่วย :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(50, 185)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl11.TabIndex = 219
        Me.LabelControl11.Text = "หน่วยนับ :"
        '
        'Txt_Prd_Unit
        '
        Me.Txt_Prd_Unit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Unit.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Prd_Unit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Unit.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Unit.FormattingEnabled = True
        Me.Txt_Prd_Unit.Location = New System.Drawing.Point(113, 180)
        Me.Txt_Prd_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Unit.Name = "Txt_Prd_Unit"
        Me.Txt_Prd_Unit.Size = New System.Drawing.Size(375, 26)
        Me.Txt_Prd_Unit.TabIndex = 4
        '
        'Txt_Prd_Price_Sale
        '
        Me.Txt_Prd_Price_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price_Sale.Location = New System.Drawing.Point(113, 304)
        Me.Txt_Prd_Price_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Price_Sale.Name = "Txt_Prd_Price_Sale"
        Me.Txt_Prd_Price_Sale.Size = New System.Drawing.Size(374, 26)
        Me.Txt_Prd_Price_Sale.TabIndex = 9
        Me.Txt_Prd_Price_Sale.Text = "0.00"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(72, 216)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl10.TabIndex = 217
        Me.LabelControl10.Text = "ยี่ห้อ :"
        '
        'Txt_Prd_Bran
        '
        Me.Txt_Prd_Bran.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Bran.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Bran.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Prd_Bran.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Bran.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Bran.FormattingEnabled = True
        Me.Txt_Prd_Bran.Location = New System.Drawing.Point(113, 211)
        Me.Txt_Prd_Bran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Bran.Name = "Txt_Prd_Bran"
        Me.Txt_Prd_Bran.Size = New System.Drawing.Size(375, 26)
        Me.Txt_Prd_Bran.TabIndex = 5
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(5, 278)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl9.TabIndex = 214
        Me.LabelControl9.Text = "ราคาวัสดุ / หน่วย :"
        '
        'Txt_Prd_Price_Cos
        '
        Me.Txt_Prd_Price_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price_Cos.Location = New System.Drawing.Point(113, 273)
        Me.Txt_Prd_Price_Cos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Price_Cos.Name = "Txt_Prd_Price_Cos"
        Me.Txt_Prd_Price_Cos.Size = New System.Drawing.Size(140, 26)
        Me.Txt_Prd_Price_Cos.TabIndex = 7
        Me.Txt_Prd_Price_Cos.Text = "0.00"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(17, 247)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl7.TabIndex = 211
        Me.LabelControl7.Text = "เปิด-ปิด ใช้งาน :"
        '
        'Txt_Prd_ON_OFF
        '
        Me.Txt_Prd_ON_OFF.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_ON_OFF.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_ON_OFF.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Prd_ON_OFF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Prd_ON_OFF.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_ON_OFF.FormattingEnabled = True
        Me.Txt_Prd_ON_OFF.Items.AddRange(New Object() {"เปิดใช้งาน", "หยุดใช้งาน"})
        Me.Txt_Prd_ON_OFF.Location = New System.Drawing.Point(113, 242)
        Me.Txt_Prd_ON_OFF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_ON_OFF.Name = "Txt_Prd_ON_OFF"
        Me.Txt_Prd_ON_OFF.Size = New System.Drawing.Size(375, 26)
        Me.Txt_Prd_ON_OFF.TabIndex = 6
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(28, 154)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl3.TabIndex = 207
        Me.LabelControl3.Text = "หมวดหมู่วัสดุ :"
        '
        'Txt_Prd_GroupName
        '
        Me.Txt_Prd_GroupName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_GroupName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_GroupName.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Prd_GroupName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_GroupName.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_GroupName.FormattingEnabled = True
        Me.Txt_Prd_GroupName.Location = New System.Drawing.Point(113, 149)
        Me.Txt_Prd_GroupName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_GroupName.Name = "Txt_Prd_GroupName"
        Me.Txt_Prd_GroupName.Size = New System.Drawing.Size(375, 26)
        Me.Txt_Prd_GroupName.TabIndex = 3
        '
        'Txt_Line_ID
        '
        Me.Txt_Line_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Line_ID.Location = New System.Drawing.Point(12, 21)
        Me.Txt_Line_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Line_ID.Name = "Txt_Line_ID"
        Me.Txt_Line_ID.ReadOnly = True
        Me.Txt_Line_ID.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Line_ID.TabIndex = 198
        Me.Txt_Line_ID.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 87)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl2.TabIndex = 204
        Me.LabelControl2.Text = "รายละเอียดวัสดุ :"
        '
        'Txt_Prd_Detail
        '
        Me.Txt_Prd_Detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Detail.Location = New System.Drawing.Point(113, 82)
        Me.Txt_Prd_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Detail.Multiline = True
        Me.Txt_Prd_Detail.Name = "Txt_Prd_Detail"
        Me.Txt_Prd_Detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Prd_Detail.Size = New System.Drawing.Size(375, 62)
        Me.Txt_Prd_Detail.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(60, 56)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl4.TabIndex = 202
        Me.LabelControl4.Text = "ชื่อวัสดุ :"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Name.Location = New System.Drawing.Point(113, 51)
        Me.Txt_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New System.Drawing.Size(375, 26)
        Me.Txt_Prd_Name.TabIndex = 1
        '
        'Txt_Prd_ID
        '
        Me.Txt_Prd_ID.Location = New System.Drawing.Point(113, 22)
        Me.Txt_Prd_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_ID.Name = "Txt_Prd_ID"
        Me.Txt_Prd_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Prd_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Prd_ID.Size = New System.Drawing.Size(295, 24)
        Me.Txt_Prd_ID.TabIndex = 201
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(56, 25)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl1.TabIndex = 200
        Me.LabelControl1.Text = "เลขรหัส :"
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = CType(resources.GetObject("Btn_Reset.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(416, 21)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(73, 26)
        Me.Btn_Reset.TabIndex = 199
        Me.Btn_Reset.Text = "สร้างใหม่"
        '
        'frm_Product_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 456)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Product_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการรายการสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Txt_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Line_ID As TextBox
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Prd_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Detail As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_GroupName As ComboBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_ON_OFF As ComboBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Price_Cos As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Bran As ComboBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Unit As ComboBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Type As ComboBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Price_Sale As TextBox
    Friend WithEvents btn_edit_groupName As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Price_Cos_max As TextBox
End Class
