<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_target_ad_task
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.combo_taget_name = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1_target_start = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2_target_end = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_EmName = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_group_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_id = New DevExpress.XtraEditors.LabelControl()
        Me.Group2_Operation = New System.Windows.Forms.GroupBox()
        Me.Txt_detail = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker3_Start = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker4_End = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Amont_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3_status = New System.Windows.Forms.GroupBox()
        Me.ComboBox_status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DateTimePicker3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker5_Succes = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_Save_taget = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1.SuspendLayout()
        Me.Group2_Operation.SuspendLayout()
        Me.GroupBox3_status.SuspendLayout()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(667, 25)
        Me.Lbl_Title.TabIndex = 124
        Me.Lbl_Title.Text = "หัวข้อดำเนินการ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.combo_taget_name)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1_target_start)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2_target_end)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.Combo_EmName)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.Combo_group_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.lbl_id)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(0, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(667, 161)
        Me.GroupBox1.TabIndex = 288
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. หัวข้อแผนงาน"
        '
        'combo_taget_name
        '
        Me.combo_taget_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.combo_taget_name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combo_taget_name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo_taget_name.BackColor = System.Drawing.Color.White
        Me.combo_taget_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_taget_name.ForeColor = System.Drawing.Color.Black
        Me.combo_taget_name.FormattingEnabled = True
        Me.combo_taget_name.Location = New System.Drawing.Point(137, 86)
        Me.combo_taget_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.combo_taget_name.Name = "combo_taget_name"
        Me.combo_taget_name.Size = New System.Drawing.Size(498, 27)
        Me.combo_taget_name.TabIndex = 297
        '
        'DateTimePicker1_target_start
        '
        Me.DateTimePicker1_target_start.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_target_start.Location = New System.Drawing.Point(137, 119)
        Me.DateTimePicker1_target_start.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1_target_start.Name = "DateTimePicker1_target_start"
        Me.DateTimePicker1_target_start.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker1_target_start.TabIndex = 293
        '
        'DateTimePicker2_target_end
        '
        Me.DateTimePicker2_target_end.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_target_end.Location = New System.Drawing.Point(424, 119)
        Me.DateTimePicker2_target_end.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2_target_end.Name = "DateTimePicker2_target_end"
        Me.DateTimePicker2_target_end.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker2_target_end.TabIndex = 294
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(34, 123)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl9.TabIndex = 295
        Me.LabelControl9.Text = "วันที่เริ่มแผนงาน :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(354, 123)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl10.TabIndex = 296
        Me.LabelControl10.Text = "วันที่สิ้นสุด :"
        '
        'Combo_EmName
        '
        Me.Combo_EmName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_EmName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_EmName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EmName.BackColor = System.Drawing.Color.White
        Me.Combo_EmName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_EmName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_EmName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_EmName.FormattingEnabled = True
        Me.Combo_EmName.Location = New System.Drawing.Point(137, 23)
        Me.Combo_EmName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_EmName.Name = "Combo_EmName"
        Me.Combo_EmName.Size = New System.Drawing.Size(498, 27)
        Me.Combo_EmName.TabIndex = 292
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(34, 29)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl6.TabIndex = 291
        Me.LabelControl6.Text = "ผู้บันทึกแผนงาน :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(46, 61)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl5.TabIndex = 288
        Me.LabelControl5.Text = "หมวดหมู่/ฝ่าย :"
        '
        'Combo_group_Name
        '
        Me.Combo_group_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_group_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_group_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_group_Name.BackColor = System.Drawing.Color.White
        Me.Combo_group_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_group_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_group_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_group_Name.FormattingEnabled = True
        Me.Combo_group_Name.Location = New System.Drawing.Point(137, 54)
        Me.Combo_group_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_group_Name.Name = "Combo_group_Name"
        Me.Combo_group_Name.Size = New System.Drawing.Size(498, 27)
        Me.Combo_group_Name.TabIndex = 287
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(45, 92)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl4.TabIndex = 286
        Me.LabelControl4.Text = "หัวข้อแผนงาน :"
        '
        'lbl_id
        '
        Me.lbl_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_id.Appearance.Options.UseFont = True
        Me.lbl_id.Location = New System.Drawing.Point(26, 49)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(30, 16)
        Me.lbl_id.TabIndex = 284
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.Visible = False
        '
        'Group2_Operation
        '
        Me.Group2_Operation.Controls.Add(Me.Txt_detail)
        Me.Group2_Operation.Controls.Add(Me.LabelControl7)
        Me.Group2_Operation.Controls.Add(Me.DateTimePicker3_Start)
        Me.Group2_Operation.Controls.Add(Me.LabelControl1)
        Me.Group2_Operation.Controls.Add(Me.DateTimePicker4_End)
        Me.Group2_Operation.Controls.Add(Me.Txt_Amont_Day)
        Me.Group2_Operation.Controls.Add(Me.LabelControl2)
        Me.Group2_Operation.Controls.Add(Me.LabelControl3)
        Me.Group2_Operation.Dock = System.Windows.Forms.DockStyle.Top
        Me.Group2_Operation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group2_Operation.ForeColor = System.Drawing.Color.Blue
        Me.Group2_Operation.Location = New System.Drawing.Point(0, 186)
        Me.Group2_Operation.Name = "Group2_Operation"
        Me.Group2_Operation.Size = New System.Drawing.Size(667, 263)
        Me.Group2_Operation.TabIndex = 290
        Me.Group2_Operation.TabStop = False
        Me.Group2_Operation.Text = "2. ขั้นตอนดำเนินการ"
        '
        'Txt_detail
        '
        Me.Txt_detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_detail.Location = New System.Drawing.Point(137, 22)
        Me.Txt_detail.Multiline = True
        Me.Txt_detail.Name = "Txt_detail"
        Me.Txt_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_detail.Size = New System.Drawing.Size(498, 162)
        Me.Txt_detail.TabIndex = 79
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(25, 27)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl7.TabIndex = 78
        Me.LabelControl7.Text = "ขั้นตอนดำเนินงาน :"
        '
        'DateTimePicker3_Start
        '
        Me.DateTimePicker3_Start.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3_Start.Location = New System.Drawing.Point(137, 189)
        Me.DateTimePicker3_Start.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker3_Start.Name = "DateTimePicker3_Start"
        Me.DateTimePicker3_Start.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker3_Start.TabIndex = 72
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(456, 193)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl1.TabIndex = 290
        Me.LabelControl1.Text = "จำนวนวันดำเนินการ"
        '
        'DateTimePicker4_End
        '
        Me.DateTimePicker4_End.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4_End.Location = New System.Drawing.Point(137, 218)
        Me.DateTimePicker4_End.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker4_End.Name = "DateTimePicker4_End"
        Me.DateTimePicker4_End.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker4_End.TabIndex = 73
        '
        'Txt_Amont_Day
        '
        Me.Txt_Amont_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Amont_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Amont_Day.Location = New System.Drawing.Point(428, 217)
        Me.Txt_Amont_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amont_Day.Name = "Txt_Amont_Day"
        Me.Txt_Amont_Day.Size = New System.Drawing.Size(160, 26)
        Me.Txt_Amont_Day.TabIndex = 289
        Me.Txt_Amont_Day.Text = "0"
        Me.Txt_Amont_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(24, 193)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl2.TabIndex = 74
        Me.LabelControl2.Text = "วันที่เริ่มดำเนินการ :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(33, 222)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl3.TabIndex = 75
        Me.LabelControl3.Text = "วันที่กำหนดเสร็จ :"
        '
        'GroupBox3_status
        '
        Me.GroupBox3_status.Controls.Add(Me.ComboBox_status)
        Me.GroupBox3_status.Controls.Add(Me.LabelControl8)
        Me.GroupBox3_status.Controls.Add(Me.Lbl_DateTimePicker3)
        Me.GroupBox3_status.Controls.Add(Me.DateTimePicker5_Succes)
        Me.GroupBox3_status.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3_status.Location = New System.Drawing.Point(0, 449)
        Me.GroupBox3_status.Name = "GroupBox3_status"
        Me.GroupBox3_status.Size = New System.Drawing.Size(667, 71)
        Me.GroupBox3_status.TabIndex = 292
        Me.GroupBox3_status.TabStop = False
        Me.GroupBox3_status.Text = "3. สถานะดำเนินงาน"
        '
        'ComboBox_status
        '
        Me.ComboBox_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_status.Location = New System.Drawing.Point(428, 22)
        Me.ComboBox_status.Name = "ComboBox_status"
        Me.ComboBox_status.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_status.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBox_status.Size = New System.Drawing.Size(207, 24)
        Me.ComboBox_status.TabIndex = 285
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(382, 27)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl8.TabIndex = 77
        Me.LabelControl8.Text = "สถานะ"
        '
        'Lbl_DateTimePicker3
        '
        Me.Lbl_DateTimePicker3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DateTimePicker3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DateTimePicker3.Appearance.Options.UseFont = True
        Me.Lbl_DateTimePicker3.Appearance.Options.UseForeColor = True
        Me.Lbl_DateTimePicker3.Location = New System.Drawing.Point(26, 25)
        Me.Lbl_DateTimePicker3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DateTimePicker3.Name = "Lbl_DateTimePicker3"
        Me.Lbl_DateTimePicker3.Size = New System.Drawing.Size(102, 16)
        Me.Lbl_DateTimePicker3.TabIndex = 76
        Me.Lbl_DateTimePicker3.Text = "วันดำเนินการเสร็จ :"
        '
        'DateTimePicker5_Succes
        '
        Me.DateTimePicker5_Succes.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker5_Succes.Location = New System.Drawing.Point(137, 20)
        Me.DateTimePicker5_Succes.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker5_Succes.Name = "DateTimePicker5_Succes"
        Me.DateTimePicker5_Succes.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker5_Succes.TabIndex = 75
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_Save_taget)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 520)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(667, 53)
        Me.Panel1.TabIndex = 293
        '
        'Btn_Save_taget
        '
        Me.Btn_Save_taget.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save_taget.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save_taget.Appearance.Options.UseFont = True
        Me.Btn_Save_taget.Appearance.Options.UseForeColor = True
        Me.Btn_Save_taget.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save_taget.ImageOptions.Image = My.Resources.Resources.saveas_32x32
        Me.Btn_Save_taget.Location = New System.Drawing.Point(456, 7)
        Me.Btn_Save_taget.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save_taget.Name = "Btn_Save_taget"
        Me.Btn_Save_taget.Size = New System.Drawing.Size(160, 39)
        Me.Btn_Save_taget.TabIndex = 283
        Me.Btn_Save_taget.Text = "บันทึกข้อมูล"
        Me.Btn_Save_taget.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'frm_target_ad_task
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 583)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox3_status)
        Me.Controls.Add(Me.Group2_Operation)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_target_ad_task"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "หัวข้อดำเนินการ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Group2_Operation.ResumeLayout(False)
        Me.Group2_Operation.PerformLayout()
        Me.GroupBox3_status.ResumeLayout(False)
        Me.GroupBox3_status.PerformLayout()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents combo_taget_name As ComboBox
    Friend WithEvents DateTimePicker1_target_start As DateTimePicker
    Friend WithEvents DateTimePicker2_target_end As DateTimePicker
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_EmName As ComboBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_group_Name As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Group2_Operation As GroupBox
    Friend WithEvents Txt_detail As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker3_Start As DateTimePicker
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker4_End As DateTimePicker
    Friend WithEvents Txt_Amont_Day As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3_status As GroupBox
    Friend WithEvents ComboBox_status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DateTimePicker3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker5_Succes As DateTimePicker
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_Save_taget As DevExpress.XtraEditors.CheckButton
End Class
