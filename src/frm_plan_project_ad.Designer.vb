<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_plan_project_ad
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Amont_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_category = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_project_name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_End = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1_Start = New System.Windows.Forms.DateTimePicker()
        Me.lbl_project_id = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2_status = New System.Windows.Forms.GroupBox()
        Me.ComboBox_status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DateTimePicker3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker3_Succes = New System.Windows.Forms.DateTimePicker()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(701, 25)
        Me.Lbl_Title.TabIndex = 124
        Me.Lbl_Title.Text = "แผนงานโครงการ"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_Save)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 253)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(701, 53)
        Me.Panel1.TabIndex = 291
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.saveas_32x32
        Me.Btn_Save.Location = New System.Drawing.Point(494, 8)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(184, 39)
        Me.Btn_Save.TabIndex = 283
        Me.Btn_Save.Text = "แก้ไขข้อมูล"
        Me.Btn_Save.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.Txt_Amont_Day)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.Combo_category)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.Txt_project_name)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2_End)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1_Start)
        Me.GroupBox1.Controls.Add(Me.lbl_project_id)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(0, 25)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(701, 153)
        Me.GroupBox1.TabIndex = 292
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลแผนโครงการ"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(424, 108)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl18.TabIndex = 296
        Me.LabelControl18.Text = "จำนวนวัน :"
        '
        'Txt_Amont_Day
        '
        Me.Txt_Amont_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Amont_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Amont_Day.Location = New System.Drawing.Point(494, 103)
        Me.Txt_Amont_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amont_Day.Name = "Txt_Amont_Day"
        Me.Txt_Amont_Day.Size = New System.Drawing.Size(183, 26)
        Me.Txt_Amont_Day.TabIndex = 295
        Me.Txt_Amont_Day.Text = "0"
        Me.Txt_Amont_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(61, 28)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl5.TabIndex = 288
        Me.LabelControl5.Text = "อยู่ในเขตพื้นที่ :"
        '
        'Combo_category
        '
        Me.Combo_category.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_category.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_category.BackColor = System.Drawing.Color.White
        Me.Combo_category.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_category.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_category.FormattingEnabled = True
        Me.Combo_category.Location = New System.Drawing.Point(162, 23)
        Me.Combo_category.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_category.Name = "Combo_category"
        Me.Combo_category.Size = New System.Drawing.Size(516, 26)
        Me.Combo_category.TabIndex = 287
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(75, 59)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl4.TabIndex = 286
        Me.LabelControl4.Text = "ชื่อโครงการ :"
        '
        'Txt_project_name
        '
        Me.Txt_project_name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_project_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_project_name.Location = New System.Drawing.Point(162, 54)
        Me.Txt_project_name.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Txt_project_name.Name = "Txt_project_name"
        Me.Txt_project_name.ReadOnly = True
        Me.Txt_project_name.Size = New System.Drawing.Size(515, 26)
        Me.Txt_project_name.TabIndex = 285
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(83, 123)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 75
        Me.LabelControl3.Text = "วันที่สิ้นสุด :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(96, 94)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl2.TabIndex = 74
        Me.LabelControl2.Text = "วันที่เริ่ม :"
        '
        'DateTimePicker2_End
        '
        Me.DateTimePicker2_End.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_End.Location = New System.Drawing.Point(162, 118)
        Me.DateTimePicker2_End.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTimePicker2_End.Name = "DateTimePicker2_End"
        Me.DateTimePicker2_End.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker2_End.TabIndex = 73
        '
        'DateTimePicker1_Start
        '
        Me.DateTimePicker1_Start.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Start.Location = New System.Drawing.Point(162, 89)
        Me.DateTimePicker1_Start.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTimePicker1_Start.Name = "DateTimePicker1_Start"
        Me.DateTimePicker1_Start.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker1_Start.TabIndex = 72
        '
        'lbl_project_id
        '
        Me.lbl_project_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_project_id.Appearance.Options.UseFont = True
        Me.lbl_project_id.Location = New System.Drawing.Point(6, 14)
        Me.lbl_project_id.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.lbl_project_id.Name = "lbl_project_id"
        Me.lbl_project_id.Size = New System.Drawing.Size(77, 16)
        Me.lbl_project_id.TabIndex = 284
        Me.lbl_project_id.Text = "lbl_project_id"
        Me.lbl_project_id.Visible = False
        '
        'GroupBox2_status
        '
        Me.GroupBox2_status.Controls.Add(Me.ComboBox_status)
        Me.GroupBox2_status.Controls.Add(Me.LabelControl1)
        Me.GroupBox2_status.Controls.Add(Me.Lbl_DateTimePicker3)
        Me.GroupBox2_status.Controls.Add(Me.DateTimePicker3_Succes)
        Me.GroupBox2_status.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2_status.Location = New System.Drawing.Point(0, 178)
        Me.GroupBox2_status.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox2_status.Name = "GroupBox2_status"
        Me.GroupBox2_status.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox2_status.Size = New System.Drawing.Size(701, 71)
        Me.GroupBox2_status.TabIndex = 293
        Me.GroupBox2_status.TabStop = False
        Me.GroupBox2_status.Text = "2. สถานะการดำเนินงาน"
        '
        'ComboBox_status
        '
        Me.ComboBox_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_status.Location = New System.Drawing.Point(494, 22)
        Me.ComboBox_status.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.ComboBox_status.Name = "ComboBox_status"
        Me.ComboBox_status.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_status.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBox_status.Size = New System.Drawing.Size(184, 24)
        Me.ComboBox_status.TabIndex = 285
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(392, 27)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl1.TabIndex = 77
        Me.LabelControl1.Text = "สถานะดำเนินงาน"
        '
        'Lbl_DateTimePicker3
        '
        Me.Lbl_DateTimePicker3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DateTimePicker3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DateTimePicker3.Appearance.Options.UseFont = True
        Me.Lbl_DateTimePicker3.Appearance.Options.UseForeColor = True
        Me.Lbl_DateTimePicker3.Location = New System.Drawing.Point(35, 27)
        Me.Lbl_DateTimePicker3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Lbl_DateTimePicker3.Name = "Lbl_DateTimePicker3"
        Me.Lbl_DateTimePicker3.Size = New System.Drawing.Size(102, 16)
        Me.Lbl_DateTimePicker3.TabIndex = 76
        Me.Lbl_DateTimePicker3.Text = "วันดำเนินการเสร็จ :"
        '
        'DateTimePicker3_Succes
        '
        Me.DateTimePicker3_Succes.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3_Succes.Location = New System.Drawing.Point(162, 22)
        Me.DateTimePicker3_Succes.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTimePicker3_Succes.Name = "DateTimePicker3_Succes"
        Me.DateTimePicker3_Succes.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker3_Succes.TabIndex = 75
        '
        'frm_plan_project_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 306)
        Me.Controls.Add(Me.GroupBox2_status)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Name = "frm_plan_project_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แผนงานโครงการ"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2_status.ResumeLayout(False)
        Me.GroupBox2_status.PerformLayout()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_category As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_project_name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_End As DateTimePicker
    Friend WithEvents DateTimePicker1_Start As DateTimePicker
    Friend WithEvents lbl_project_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2_status As GroupBox
    Friend WithEvents ComboBox_status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DateTimePicker3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker3_Succes As DateTimePicker
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Amont_Day As TextBox
End Class
