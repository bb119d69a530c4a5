<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_ad_Location_Storage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_ad_Location_Storage))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Store_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PST_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty_Limit = New System.Windows.Forms.TextBox()
        Me.Txt_PST4 = New System.Windows.Forms.ComboBox()
        Me.Txt_PST6 = New System.Windows.Forms.ComboBox()
        Me.Txt_PST5 = New System.Windows.Forms.ComboBox()
        Me.Txt_PST3 = New System.Windows.Forms.ComboBox()
        Me.Txt_PST2 = New System.Windows.Forms.ComboBox()
        Me.Txt_PST1 = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Count = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Create_Store = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Create_Store_ad1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Create_Store_ad_ALL = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit_Store = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1098, 28)
        Me.Lbl_Title.TabIndex = 48
        Me.Lbl_Title.Text = "สร้างที่เก็บสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 28)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1098, 284)
        Me.PanelControl1.TabIndex = 111
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Store_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.Btn_Reset)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.Txt_PST_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Txt_Qty_Limit)
        Me.GroupBox1.Controls.Add(Me.Txt_PST4)
        Me.GroupBox1.Controls.Add(Me.Txt_PST6)
        Me.GroupBox1.Controls.Add(Me.Txt_PST5)
        Me.GroupBox1.Controls.Add(Me.Txt_PST3)
        Me.GroupBox1.Controls.Add(Me.Txt_PST2)
        Me.GroupBox1.Controls.Add(Me.Txt_PST1)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.btn_Save)
        Me.GroupBox1.Controls.Add(Me.Txt_Count)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1094, 275)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลสินค้า"
        '
        'Txt_Store_Name
        '
        Me.Txt_Store_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Store_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Store_Name.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Store_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Store_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_Store_Name.FormattingEnabled = True
        Me.Txt_Store_Name.Location = New System.Drawing.Point(712, 183)
        Me.Txt_Store_Name.Name = "Txt_Store_Name"
        Me.Txt_Store_Name.Size = New System.Drawing.Size(120, 25)
        Me.Txt_Store_Name.TabIndex = 246
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(522, 185)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(171, 18)
        Me.LabelControl6.TabIndex = 245
        Me.LabelControl6.Text = "ชื่อช่องเก็บ(กรณีกำหนดเอง)"
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Reset.Location = New System.Drawing.Point(462, 21)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(76, 27)
        Me.Btn_Reset.TabIndex = 243
        Me.Btn_Reset.Text = "Reset"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(24, 23)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl4.TabIndex = 242
        Me.LabelControl4.Text = "รหัสช่องเก็บ"
        '
        'Txt_PST_ID
        '
        Me.Txt_PST_ID.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PST_ID.Location = New System.Drawing.Point(117, 21)
        Me.Txt_PST_ID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_PST_ID.Name = "Txt_PST_ID"
        Me.Txt_PST_ID.ReadOnly = True
        Me.Txt_PST_ID.Size = New System.Drawing.Size(69, 24)
        Me.Txt_PST_ID.TabIndex = 241
        Me.Txt_PST_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(585, 213)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl1.TabIndex = 240
        Me.LabelControl1.Text = "รับจำนวนได้สูงสุด"
        '
        'Txt_Qty_Limit
        '
        Me.Txt_Qty_Limit.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Limit.Location = New System.Drawing.Point(712, 211)
        Me.Txt_Qty_Limit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Qty_Limit.Name = "Txt_Qty_Limit"
        Me.Txt_Qty_Limit.Size = New System.Drawing.Size(120, 24)
        Me.Txt_Qty_Limit.TabIndex = 239
        Me.Txt_Qty_Limit.Text = "400"
        Me.Txt_Qty_Limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_PST4
        '
        Me.Txt_PST4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST4.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST4.ForeColor = System.Drawing.Color.Black
        Me.Txt_PST4.FormattingEnabled = True
        Me.Txt_PST4.Location = New System.Drawing.Point(346, 119)
        Me.Txt_PST4.Name = "Txt_PST4"
        Me.Txt_PST4.Size = New System.Drawing.Size(51, 27)
        Me.Txt_PST4.TabIndex = 238
        Me.Txt_PST4.Text = "1"
        '
        'Txt_PST6
        '
        Me.Txt_PST6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST6.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST6.ForeColor = System.Drawing.Color.Black
        Me.Txt_PST6.FormattingEnabled = True
        Me.Txt_PST6.Location = New System.Drawing.Point(442, 181)
        Me.Txt_PST6.Name = "Txt_PST6"
        Me.Txt_PST6.Size = New System.Drawing.Size(48, 27)
        Me.Txt_PST6.TabIndex = 237
        Me.Txt_PST6.Text = "1"
        '
        'Txt_PST5
        '
        Me.Txt_PST5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST5.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST5.ForeColor = System.Drawing.Color.Black
        Me.Txt_PST5.FormattingEnabled = True
        Me.Txt_PST5.Location = New System.Drawing.Point(396, 149)
        Me.Txt_PST5.Name = "Txt_PST5"
        Me.Txt_PST5.Size = New System.Drawing.Size(47, 27)
        Me.Txt_PST5.TabIndex = 236
        Me.Txt_PST5.Text = "1"
        '
        'Txt_PST3
        '
        Me.Txt_PST3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST3.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_PST3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST3.ForeColor = System.Drawing.Color.Black
        Me.Txt_PST3.FormattingEnabled = True
        Me.Txt_PST3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F"})
        Me.Txt_PST3.Location = New System.Drawing.Point(279, 86)
        Me.Txt_PST3.Name = "Txt_PST3"
        Me.Txt_PST3.Size = New System.Drawing.Size(69, 27)
        Me.Txt_PST3.TabIndex = 235
        '
        'Txt_PST2
        '
        Me.Txt_PST2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST2.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST2.ForeColor = System.Drawing.Color.Black
        Me.Txt_PST2.FormattingEnabled = True
        Me.Txt_PST2.Location = New System.Drawing.Point(279, 54)
        Me.Txt_PST2.Name = "Txt_PST2"
        Me.Txt_PST2.Size = New System.Drawing.Size(164, 27)
        Me.Txt_PST2.TabIndex = 234
        Me.Txt_PST2.Text = "ห้อง1"
        '
        'Txt_PST1
        '
        Me.Txt_PST1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_PST1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_PST1.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_PST1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_PST1.ForeColor = System.Drawing.Color.Black
        Me.Txt_PST1.FormattingEnabled = True
        Me.Txt_PST1.Location = New System.Drawing.Point(279, 21)
        Me.Txt_PST1.Name = "Txt_PST1"
        Me.Txt_PST1.Size = New System.Drawing.Size(164, 27)
        Me.Txt_PST1.TabIndex = 233
        Me.Txt_PST1.Text = "คลัง1"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(366, 185)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl10.TabIndex = 229
        Me.LabelControl10.Text = "ชั้นวางของ"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(236, 90)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(26, 18)
        Me.LabelControl9.TabIndex = 227
        Me.LabelControl9.Text = "โซน"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(220, 58)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl7.TabIndex = 224
        Me.LabelControl7.Text = "ห้องเก็บ"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(197, 25)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl8.TabIndex = 226
        Me.LabelControl8.Text = "คลังสินค้า"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(848, 232)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(203, 34)
        Me.btn_Save.TabIndex = 217
        Me.btn_Save.Text = "จัดการช่องเก็บ"
        '
        'Txt_Count
        '
        Me.Txt_Count.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Count.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Count.Location = New System.Drawing.Point(712, 240)
        Me.Txt_Count.Name = "Txt_Count"
        Me.Txt_Count.Size = New System.Drawing.Size(120, 27)
        Me.Txt_Count.TabIndex = 204
        Me.Txt_Count.Text = "1"
        Me.Txt_Count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(569, 244)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(124, 18)
        Me.LabelControl5.TabIndex = 203
        Me.LabelControl5.Text = "+เพิ่มจำนวนช่องเก็บ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(364, 153)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 18)
        Me.LabelControl2.TabIndex = 200
        Me.LabelControl2.Text = "แถว"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(312, 123)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl3.TabIndex = 202
        Me.LabelControl3.Text = "ล็อก"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 312)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1098, 318)
        Me.GroupControl1.TabIndex = 114
        Me.GroupControl1.Text = "ตารางช่องเก็บ"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader3, Me.ColumnHeader11})
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1094, 293)
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รหัส"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "คลังสินค้า"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ห้องเก็บ"
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "โซนเก็บ"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ล็อกที่"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "แถวที่"
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ชั้นที่วางของ"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ชื่อช่องเก็บ"
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เก็บได้สูงสุด"
        Me.ColumnHeader3.Width = 119
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ชื่อสินค้าที่เก็บ(อย่างย่อ)"
        Me.ColumnHeader11.Width = 140
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Create_Store, Me.Btn_Edit_Store, Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(255, 160)
        '
        'Btn_Create_Store
        '
        Me.Btn_Create_Store.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Create_Store_ad1, Me.Btn_Create_Store_ad_ALL})
        Me.Btn_Create_Store.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Create_Store.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Create_Store.Image = CType(resources.GetObject("Btn_Create_Store.Image"), System.Drawing.Image)
        Me.Btn_Create_Store.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Create_Store.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Create_Store.Name = "Btn_Create_Store"
        Me.Btn_Create_Store.Size = New System.Drawing.Size(254, 52)
        Me.Btn_Create_Store.Text = "1. เพิ่มช่องเก็บ"
        '
        'Btn_Create_Store_ad1
        '
        Me.Btn_Create_Store_ad1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Create_Store_ad1.Image = My.Resources.Resources.right_icon1
        Me.Btn_Create_Store_ad1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Create_Store_ad1.Name = "Btn_Create_Store_ad1"
        Me.Btn_Create_Store_ad1.Size = New System.Drawing.Size(421, 38)
        Me.Btn_Create_Store_ad1.Text = "1.1 ยืนยันเพิ่มช่องเก็บ"
        '
        'Btn_Create_Store_ad_ALL
        '
        Me.Btn_Create_Store_ad_ALL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Create_Store_ad_ALL.Image = My.Resources.Resources.right_icon1
        Me.Btn_Create_Store_ad_ALL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Create_Store_ad_ALL.Name = "Btn_Create_Store_ad_ALL"
        Me.Btn_Create_Store_ad_ALL.Size = New System.Drawing.Size(421, 38)
        Me.Btn_Create_Store_ad_ALL.Text = "1.2 เพิ่มช่องเก็บตามรายการสินค้าที่มีในระบบ"
        '
        'Btn_Edit_Store
        '
        Me.Btn_Edit_Store.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Edit_Store.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Edit_Store.Image = CType(resources.GetObject("Btn_Edit_Store.Image"), System.Drawing.Image)
        Me.Btn_Edit_Store.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_Store.Name = "Btn_Edit_Store"
        Me.Btn_Edit_Store.Size = New System.Drawing.Size(254, 52)
        Me.Btn_Edit_Store.Text = "2. Edit แก้ใขช่องเก็บ"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = CType(resources.GetObject("Btn_Delete.Image"), System.Drawing.Image)
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(254, 52)
        Me.Btn_Delete.Text = "3. Delete ลบช่องเก็บ"
        '
        'frm_Product_ad_Location_Storage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 630)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Product_ad_Location_Storage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สร้างที่เก็บสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Count As Windows.Forms.TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As Windows.Forms.ColumnHeader
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader6 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As Windows.Forms.ColumnHeader
    Friend WithEvents Txt_PST1 As Windows.Forms.ComboBox
    Friend WithEvents Txt_PST6 As Windows.Forms.ComboBox
    Friend WithEvents Txt_PST5 As Windows.Forms.ComboBox
    Friend WithEvents Txt_PST3 As Windows.Forms.ComboBox
    Friend WithEvents Txt_PST2 As Windows.Forms.ComboBox
    Friend WithEvents Txt_PST4 As Windows.Forms.ComboBox
    Friend WithEvents Txt_Qty_Limit As Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_Create_Store As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Edit_Store As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Delete As Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_PST_ID As Windows.Forms.TextBox
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ColumnHeader3 As Windows.Forms.ColumnHeader
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader11 As Windows.Forms.ColumnHeader
    Friend WithEvents Txt_Store_Name As Windows.Forms.ComboBox
    Friend WithEvents Btn_Create_Store_ad1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Create_Store_ad_ALL As Windows.Forms.ToolStripMenuItem
End Class
