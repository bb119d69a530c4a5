<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_target_ad_New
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Btn_Save_taget = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1_date_Start = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_date_End = New System.Windows.Forms.DateTimePicker()
        Me.Combo_EmName = New System.Windows.Forms.ComboBox()
        Me.Txt_Amont_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_group_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_id = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckEdit_Line_Post = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox2_status = New System.Windows.Forms.GroupBox()
        Me.ComboBox_status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DateTimePicker3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker3_Succes = New System.Windows.Forms.DateTimePicker()
        Me.combo_taget_name = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CheckEdit_Line_Post.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2_status.SuspendLayout()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.TabIndex = 123
        Me.Lbl_Title.Text = "เพิ่มหัวข้อแผนงาน"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.combo_taget_name)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1_date_Start)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2_date_End)
        Me.GroupBox1.Controls.Add(Me.Combo_EmName)
        Me.GroupBox1.Controls.Add(Me.Txt_Amont_Day)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.Combo_group_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.lbl_id)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(0, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(667, 184)
        Me.GroupBox1.TabIndex = 287
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. หัวข้อแผนงาน"
        '
        'DateTimePicker1_date_Start
        '
        Me.DateTimePicker1_date_Start.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_date_Start.Location = New System.Drawing.Point(137, 119)
        Me.DateTimePicker1_date_Start.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1_date_Start.Name = "DateTimePicker1_date_Start"
        Me.DateTimePicker1_date_Start.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker1_date_Start.TabIndex = 72
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(488, 124)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl1.TabIndex = 290
        Me.LabelControl1.Text = "จำนวนวันดำเนินการ"
        '
        'DateTimePicker2_date_End
        '
        Me.DateTimePicker2_date_End.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_date_End.Location = New System.Drawing.Point(137, 148)
        Me.DateTimePicker2_date_End.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2_date_End.Name = "DateTimePicker2_date_End"
        Me.DateTimePicker2_date_End.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker2_date_End.TabIndex = 73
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
        'Txt_Amont_Day
        '
        Me.Txt_Amont_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Amont_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Amont_Day.Location = New System.Drawing.Point(460, 148)
        Me.Txt_Amont_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amont_Day.Name = "Txt_Amont_Day"
        Me.Txt_Amont_Day.Size = New System.Drawing.Size(160, 26)
        Me.Txt_Amont_Day.TabIndex = 289
        Me.Txt_Amont_Day.Text = "0"
        Me.Txt_Amont_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(34, 123)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 74
        Me.LabelControl2.Text = "วันที่เริ่มแผนงาน :"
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
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(33, 152)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl3.TabIndex = 75
        Me.LabelControl3.Text = "วันที่กำหนดเสร็จ :"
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckEdit_Line_Post)
        Me.Panel1.Controls.Add(Me.Btn_Save_taget)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 265)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(667, 53)
        Me.Panel1.TabIndex = 290
        '
        'CheckEdit_Line_Post
        '
        Me.CheckEdit_Line_Post.EditValue = True
        Me.CheckEdit_Line_Post.Location = New System.Drawing.Point(46, 18)
        Me.CheckEdit_Line_Post.Name = "CheckEdit_Line_Post"
        Me.CheckEdit_Line_Post.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit_Line_Post.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit_Line_Post.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit_Line_Post.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit_Line_Post.Properties.Caption = " ส่งข้อความทางไลน์ไปยังผู้บันทึก"
        Me.CheckEdit_Line_Post.Size = New System.Drawing.Size(212, 20)
        Me.CheckEdit_Line_Post.TabIndex = 289
        '
        'GroupBox2_status
        '
        Me.GroupBox2_status.Controls.Add(Me.ComboBox_status)
        Me.GroupBox2_status.Controls.Add(Me.LabelControl7)
        Me.GroupBox2_status.Controls.Add(Me.Lbl_DateTimePicker3)
        Me.GroupBox2_status.Controls.Add(Me.DateTimePicker3_Succes)
        Me.GroupBox2_status.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2_status.Location = New System.Drawing.Point(0, 209)
        Me.GroupBox2_status.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox2_status.Name = "GroupBox2_status"
        Me.GroupBox2_status.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox2_status.Size = New System.Drawing.Size(667, 56)
        Me.GroupBox2_status.TabIndex = 295
        Me.GroupBox2_status.TabStop = False
        Me.GroupBox2_status.Text = "2. สถานะแผนงาน"
        '
        'ComboBox_status
        '
        Me.ComboBox_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_status.Location = New System.Drawing.Point(460, 22)
        Me.ComboBox_status.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.ComboBox_status.Name = "ComboBox_status"
        Me.ComboBox_status.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_status.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBox_status.Size = New System.Drawing.Size(175, 24)
        Me.ComboBox_status.TabIndex = 285
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(368, 27)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl7.TabIndex = 77
        Me.LabelControl7.Text = "สถานะแผนงาน"
        '
        'Lbl_DateTimePicker3
        '
        Me.Lbl_DateTimePicker3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DateTimePicker3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DateTimePicker3.Appearance.Options.UseFont = True
        Me.Lbl_DateTimePicker3.Appearance.Options.UseForeColor = True
        Me.Lbl_DateTimePicker3.Location = New System.Drawing.Point(26, 25)
        Me.Lbl_DateTimePicker3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Lbl_DateTimePicker3.Name = "Lbl_DateTimePicker3"
        Me.Lbl_DateTimePicker3.Size = New System.Drawing.Size(102, 16)
        Me.Lbl_DateTimePicker3.TabIndex = 76
        Me.Lbl_DateTimePicker3.Text = "วันดำเนินการเสร็จ :"
        '
        'DateTimePicker3_Succes
        '
        Me.DateTimePicker3_Succes.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3_Succes.Location = New System.Drawing.Point(137, 20)
        Me.DateTimePicker3_Succes.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTimePicker3_Succes.Name = "DateTimePicker3_Succes"
        Me.DateTimePicker3_Succes.Size = New System.Drawing.Size(211, 25)
        Me.DateTimePicker3_Succes.TabIndex = 75
        '
        'combo_taget_name
        '
        Me.combo_taget_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.combo_taget_name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combo_taget_name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo_taget_name.BackColor = System.Drawing.Color.LavenderBlush
        Me.combo_taget_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_taget_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.combo_taget_name.FormattingEnabled = True
        Me.combo_taget_name.Location = New System.Drawing.Point(137, 86)
        Me.combo_taget_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.combo_taget_name.Name = "combo_taget_name"
        Me.combo_taget_name.Size = New System.Drawing.Size(498, 27)
        Me.combo_taget_name.TabIndex = 299
        '
        'frm_target_ad_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 325)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2_status)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_target_ad_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เพิ่มหัวข้อแผนงาน"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.CheckEdit_Line_Post.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2_status.ResumeLayout(False)
        Me.GroupBox2_status.PerformLayout()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Btn_Save_taget As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_date_End As DateTimePicker
    Friend WithEvents DateTimePicker1_date_Start As DateTimePicker
    Friend WithEvents lbl_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_group_Name As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Amont_Day As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_EmName As ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CheckEdit_Line_Post As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupBox2_status As GroupBox
    Friend WithEvents ComboBox_status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DateTimePicker3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker3_Succes As DateTimePicker
    Friend WithEvents combo_taget_name As ComboBox
End Class
