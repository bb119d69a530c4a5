<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Home_inspection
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_image_Height = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_image_Width = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_checklist_description = New System.Windows.Forms.TextBox()
        Me.txt_HomeName = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txt_remarks = New System.Windows.Forms.TextBox()
        Me.txt_owner_name = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_inspector_name = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker2_appointment_date = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_appointment_date = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_inspection_id = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_checklist_status = New System.Windows.Forms.ComboBox()
        Me.txt_ProjectName = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1_inspection = New System.Windows.Forms.DateTimePicker()
        Me.Combo_checklist_name = New System.Windows.Forms.ComboBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_HomeAdd = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Home_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_adNew_image = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_edit_image = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_delete_image = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown_image_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_image_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_HomeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Txt_inspection_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(1153, 25)
        Me.Lbl_Title.TabIndex = 124
        Me.Lbl_Title.Text = "ตรวจสอบก่อนส่งมอบบ้าน"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Controls.Add(Me.Lbl_Home_ID)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 25)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1153, 672)
        Me.GroupControl1.TabIndex = 125
        Me.GroupControl1.Text = "ข้อมูลตรวจสอบ"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox4, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 327)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 468.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 468.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1149, 343)
        Me.TableLayoutPanel1.TabIndex = 305
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_image_Height)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_image_Width)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(108, 337)
        Me.GroupBox2.TabIndex = 304
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "แสดงขนาดภาพ"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(14, 96)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl4.TabIndex = 307
        Me.LabelControl4.Text = "ความสูง "
        '
        'NumericUpDown_image_Height
        '
        Me.NumericUpDown_image_Height.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_image_Height.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_image_Height.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_image_Height.Location = New System.Drawing.Point(31, 120)
        Me.NumericUpDown_image_Height.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.NumericUpDown_image_Height.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_image_Height.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown_image_Height.Name = "NumericUpDown_image_Height"
        Me.NumericUpDown_image_Height.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_image_Height.TabIndex = 305
        Me.NumericUpDown_image_Height.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_image_Height.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(14, 41)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl7.TabIndex = 306
        Me.LabelControl7.Text = "ความกว้าง "
        '
        'NumericUpDown_image_Width
        '
        Me.NumericUpDown_image_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_image_Width.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_image_Width.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_image_Width.Location = New System.Drawing.Point(31, 65)
        Me.NumericUpDown_image_Width.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.NumericUpDown_image_Width.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.NumericUpDown_image_Width.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown_image_Width.Name = "NumericUpDown_image_Width"
        Me.NumericUpDown_image_Width.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_image_Width.TabIndex = 304
        Me.NumericUpDown_image_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_image_Width.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(117, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1029, 337)
        Me.GroupBox4.TabIndex = 300
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "รูปภาพจุดตรวจ"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 19)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1023, 315)
        Me.FlowLayoutPanel1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txt_HomeName)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.txt_owner_name)
        Me.Panel1.Controls.Add(Me.LabelControl6)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.Combo_inspector_name)
        Me.Panel1.Controls.Add(Me.DateTimePicker2_appointment_date)
        Me.Panel1.Controls.Add(Me.Lbl_appointment_date)
        Me.Panel1.Controls.Add(Me.Txt_inspection_id)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.LabelControl12)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.Combo_checklist_status)
        Me.Panel1.Controls.Add(Me.txt_ProjectName)
        Me.Panel1.Controls.Add(Me.LabelControl11)
        Me.Panel1.Controls.Add(Me.DateTimePicker1_inspection)
        Me.Panel1.Controls.Add(Me.Combo_checklist_name)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.txt_HomeAdd)
        Me.Panel1.Controls.Add(Me.LabelControl9)
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1149, 302)
        Me.Panel1.TabIndex = 304
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_checklist_description)
        Me.GroupBox1.Location = New System.Drawing.Point(114, 129)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 172)
        Me.GroupBox1.TabIndex = 302
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "คำอธิบาย :"
        '
        'txt_checklist_description
        '
        Me.txt_checklist_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_checklist_description.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_checklist_description.Location = New System.Drawing.Point(3, 19)
        Me.txt_checklist_description.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_checklist_description.Multiline = True
        Me.txt_checklist_description.Name = "txt_checklist_description"
        Me.txt_checklist_description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_checklist_description.Size = New System.Drawing.Size(410, 150)
        Me.txt_checklist_description.TabIndex = 7
        '
        'txt_HomeName
        '
        Me.txt_HomeName.Location = New System.Drawing.Point(877, 5)
        Me.txt_HomeName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_HomeName.Name = "txt_HomeName"
        Me.txt_HomeName.Properties.Appearance.BackColor = System.Drawing.Color.Snow
        Me.txt_HomeName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeName.Properties.Appearance.Options.UseBackColor = True
        Me.txt_HomeName.Properties.Appearance.Options.UseFont = True
        Me.txt_HomeName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_HomeName.Size = New System.Drawing.Size(257, 24)
        Me.txt_HomeName.TabIndex = 301
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txt_remarks)
        Me.GroupBox3.Location = New System.Drawing.Point(543, 129)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(592, 172)
        Me.GroupBox3.TabIndex = 303
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "หมายเหตุ :"
        '
        'txt_remarks
        '
        Me.txt_remarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_remarks.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_remarks.Location = New System.Drawing.Point(3, 19)
        Me.txt_remarks.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_remarks.Multiline = True
        Me.txt_remarks.Name = "txt_remarks"
        Me.txt_remarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_remarks.Size = New System.Drawing.Size(586, 150)
        Me.txt_remarks.TabIndex = 0
        '
        'txt_owner_name
        '
        Me.txt_owner_name.BackColor = System.Drawing.Color.Snow
        Me.txt_owner_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_owner_name.Location = New System.Drawing.Point(543, 65)
        Me.txt_owner_name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_owner_name.Name = "txt_owner_name"
        Me.txt_owner_name.Size = New System.Drawing.Size(591, 26)
        Me.txt_owner_name.TabIndex = 299
        Me.txt_owner_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(408, 70)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(122, 16)
        Me.LabelControl6.TabIndex = 298
        Me.LabelControl6.Text = "เจ้าของบ้าน/เบอร์โทร :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(22, 100)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl5.TabIndex = 297
        Me.LabelControl5.Text = "ชื่อผู้ตรวจสอบ :"
        '
        'Combo_inspector_name
        '
        Me.Combo_inspector_name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_inspector_name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_inspector_name.BackColor = System.Drawing.Color.White
        Me.Combo_inspector_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_inspector_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_inspector_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_inspector_name.FormattingEnabled = True
        Me.Combo_inspector_name.Location = New System.Drawing.Point(114, 95)
        Me.Combo_inspector_name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_inspector_name.Name = "Combo_inspector_name"
        Me.Combo_inspector_name.Size = New System.Drawing.Size(249, 27)
        Me.Combo_inspector_name.TabIndex = 296
        '
        'DateTimePicker2_appointment_date
        '
        Me.DateTimePicker2_appointment_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_appointment_date.Location = New System.Drawing.Point(918, 97)
        Me.DateTimePicker2_appointment_date.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2_appointment_date.Name = "DateTimePicker2_appointment_date"
        Me.DateTimePicker2_appointment_date.Size = New System.Drawing.Size(216, 25)
        Me.DateTimePicker2_appointment_date.TabIndex = 294
        '
        'Lbl_appointment_date
        '
        Me.Lbl_appointment_date.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_appointment_date.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_appointment_date.Appearance.Options.UseFont = True
        Me.Lbl_appointment_date.Appearance.Options.UseForeColor = True
        Me.Lbl_appointment_date.Location = New System.Drawing.Point(826, 103)
        Me.Lbl_appointment_date.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_appointment_date.Name = "Lbl_appointment_date"
        Me.Lbl_appointment_date.Size = New System.Drawing.Size(88, 16)
        Me.Lbl_appointment_date.TabIndex = 295
        Me.Lbl_appointment_date.Text = "นัดตรวจอีกครั้ง :"
        '
        'Txt_inspection_id
        '
        Me.Txt_inspection_id.Location = New System.Drawing.Point(114, 7)
        Me.Txt_inspection_id.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_inspection_id.Name = "Txt_inspection_id"
        Me.Txt_inspection_id.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_inspection_id.Properties.Appearance.Options.UseFont = True
        Me.Txt_inspection_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_inspection_id.Size = New System.Drawing.Size(250, 24)
        Me.Txt_inspection_id.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 10)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "เลขที่ตรวจสอบ :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(436, 95)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl12.TabIndex = 292
        Me.LabelControl12.Text = "สถานะตรวจสอบ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(461, 12)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "ชื่อโครงการ :"
        '
        'Combo_checklist_status
        '
        Me.Combo_checklist_status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_checklist_status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_checklist_status.BackColor = System.Drawing.Color.White
        Me.Combo_checklist_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_checklist_status.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_checklist_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_checklist_status.FormattingEnabled = True
        Me.Combo_checklist_status.Location = New System.Drawing.Point(543, 95)
        Me.Combo_checklist_status.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_checklist_status.Name = "Combo_checklist_status"
        Me.Combo_checklist_status.Size = New System.Drawing.Size(268, 27)
        Me.Combo_checklist_status.TabIndex = 291
        '
        'txt_ProjectName
        '
        Me.txt_ProjectName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_ProjectName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ProjectName.Location = New System.Drawing.Point(543, 5)
        Me.txt_ProjectName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_ProjectName.Name = "txt_ProjectName"
        Me.txt_ProjectName.ReadOnly = True
        Me.txt_ProjectName.Size = New System.Drawing.Size(268, 26)
        Me.txt_ProjectName.TabIndex = 5
        Me.txt_ProjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(22, 70)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl11.TabIndex = 290
        Me.LabelControl11.Text = "จุดที่ตรวจสอบ :"
        '
        'DateTimePicker1_inspection
        '
        Me.DateTimePicker1_inspection.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_inspection.Location = New System.Drawing.Point(114, 35)
        Me.DateTimePicker1_inspection.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1_inspection.Name = "DateTimePicker1_inspection"
        Me.DateTimePicker1_inspection.Size = New System.Drawing.Size(249, 25)
        Me.DateTimePicker1_inspection.TabIndex = 75
        '
        'Combo_checklist_name
        '
        Me.Combo_checklist_name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_checklist_name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_checklist_name.BackColor = System.Drawing.Color.Snow
        Me.Combo_checklist_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_checklist_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_checklist_name.FormattingEnabled = True
        Me.Combo_checklist_name.Location = New System.Drawing.Point(114, 64)
        Me.Combo_checklist_name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_checklist_name.Name = "Combo_checklist_name"
        Me.Combo_checklist_name.Size = New System.Drawing.Size(249, 27)
        Me.Combo_checklist_name.TabIndex = 289
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(23, 40)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl8.TabIndex = 76
        Me.LabelControl8.Text = "วันที่ตรวจสอบ :"
        '
        'txt_HomeAdd
        '
        Me.txt_HomeAdd.BackColor = System.Drawing.Color.Snow
        Me.txt_HomeAdd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeAdd.Location = New System.Drawing.Point(543, 35)
        Me.txt_HomeAdd.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_HomeAdd.Name = "txt_HomeAdd"
        Me.txt_HomeAdd.Size = New System.Drawing.Size(592, 26)
        Me.txt_HomeAdd.TabIndex = 80
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(826, 10)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl9.TabIndex = 77
        Me.LabelControl9.Text = "ชื่อบ้าน :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(476, 40)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl10.TabIndex = 79
        Me.LabelControl10.Text = "ที่อยู่บ้าน :"
        '
        'Lbl_Home_ID
        '
        Me.Lbl_Home_ID.Location = New System.Drawing.Point(879, 3)
        Me.Lbl_Home_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_Home_ID.Name = "Lbl_Home_ID"
        Me.Lbl_Home_ID.Size = New System.Drawing.Size(25, 16)
        Me.Lbl_Home_ID.TabIndex = 300
        Me.Lbl_Home_ID.Text = "H_id"
        Me.Lbl_Home_ID.Visible = False
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.saveas_32x32
        Me.Btn_Save.Location = New System.Drawing.Point(983, 6)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(153, 39)
        Me.Btn_Save.TabIndex = 284
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 648)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1153, 49)
        Me.PanelControl1.TabIndex = 126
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
        'frm_Home_inspection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 697)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_Home_inspection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ตรวจสอบก่อนส่งมอบบ้าน"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown_image_Height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_image_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_HomeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Txt_inspection_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_remarks As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_inspection_id As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_ProjectName As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_checklist_description As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1_inspection As DateTimePicker
    Friend WithEvents txt_HomeAdd As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_checklist_name As ComboBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_checklist_status As ComboBox
    Friend WithEvents Lbl_appointment_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_appointment_date As DateTimePicker
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_inspector_name As ComboBox
    Friend WithEvents txt_owner_name As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Home_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_HomeName As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_adNew_image As ToolStripMenuItem
    Friend WithEvents Btn_edit_image As ToolStripMenuItem
    Friend WithEvents Btn_delete_image As ToolStripMenuItem
    Friend WithEvents NumericUpDown_image_Width As NumericUpDown
    Friend WithEvents NumericUpDown_image_Height As NumericUpDown
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As GroupBox
End Class
