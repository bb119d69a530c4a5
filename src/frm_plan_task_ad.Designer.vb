<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_plan_task_ad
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_home_id = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_task_name = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2_End = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1_Start = New System.Windows.Forms.DateTimePicker()
        Me.lbl_task_id = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2_status = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker3_Succes = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Amont_Day = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(724, 24)
        Me.Lbl_Title.TabIndex = 126
        Me.Lbl_Title.Text = "แผนการดำเนินการ"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_Save)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 229)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(724, 53)
        Me.Panel1.TabIndex = 295
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.saveas_32x32
        Me.Btn_Save.Location = New System.Drawing.Point(514, 7)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(176, 39)
        Me.Btn_Save.TabIndex = 283
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.GroupBox2_status)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 24)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(724, 205)
        Me.PanelControl1.TabIndex = 297
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.Txt_Amont_Day)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbl_home_id)
        Me.GroupBox1.Controls.Add(Me.Txt_task_name)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2_End)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1_Start)
        Me.GroupBox1.Controls.Add(Me.lbl_task_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(13, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(706, 125)
        Me.GroupBox1.TabIndex = 293
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. แผนการดำเนินการ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(76, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 299
        Me.Label4.Text = "วันที่สิ้นสุด :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(91, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 16)
        Me.Label3.TabIndex = 298
        Me.Label3.Text = "วันที่เริ่ม :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 16)
        Me.Label1.TabIndex = 296
        Me.Label1.Text = "การดำเนินงาน :"
        '
        'lbl_home_id
        '
        Me.lbl_home_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_home_id.Appearance.Options.UseFont = True
        Me.lbl_home_id.Location = New System.Drawing.Point(15, 48)
        Me.lbl_home_id.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lbl_home_id.Name = "lbl_home_id"
        Me.lbl_home_id.Size = New System.Drawing.Size(69, 16)
        Me.lbl_home_id.TabIndex = 295
        Me.lbl_home_id.Text = "lbl_home_id"
        Me.lbl_home_id.Visible = False
        '
        'Txt_task_name
        '
        Me.Txt_task_name.BackColor = System.Drawing.Color.White
        Me.Txt_task_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_task_name.Location = New System.Drawing.Point(163, 23)
        Me.Txt_task_name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_task_name.Name = "Txt_task_name"
        Me.Txt_task_name.Size = New System.Drawing.Size(514, 26)
        Me.Txt_task_name.TabIndex = 285
        '
        'DateTimePicker2_End
        '
        Me.DateTimePicker2_End.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_End.Location = New System.Drawing.Point(164, 85)
        Me.DateTimePicker2_End.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DateTimePicker2_End.Name = "DateTimePicker2_End"
        Me.DateTimePicker2_End.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker2_End.TabIndex = 73
        '
        'DateTimePicker1_Start
        '
        Me.DateTimePicker1_Start.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Start.Location = New System.Drawing.Point(164, 55)
        Me.DateTimePicker1_Start.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DateTimePicker1_Start.Name = "DateTimePicker1_Start"
        Me.DateTimePicker1_Start.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker1_Start.TabIndex = 72
        '
        'lbl_task_id
        '
        Me.lbl_task_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_task_id.Appearance.Options.UseFont = True
        Me.lbl_task_id.Location = New System.Drawing.Point(15, 83)
        Me.lbl_task_id.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lbl_task_id.Name = "lbl_task_id"
        Me.lbl_task_id.Size = New System.Drawing.Size(60, 16)
        Me.lbl_task_id.TabIndex = 284
        Me.lbl_task_id.Text = "lbl_task_id"
        Me.lbl_task_id.Visible = False
        '
        'GroupBox2_status
        '
        Me.GroupBox2_status.Controls.Add(Me.Label5)
        Me.GroupBox2_status.Controls.Add(Me.ComboBox_status)
        Me.GroupBox2_status.Controls.Add(Me.LabelControl1)
        Me.GroupBox2_status.Controls.Add(Me.DateTimePicker3_Succes)
        Me.GroupBox2_status.Location = New System.Drawing.Point(13, 136)
        Me.GroupBox2_status.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2_status.Name = "GroupBox2_status"
        Me.GroupBox2_status.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2_status.Size = New System.Drawing.Size(706, 60)
        Me.GroupBox2_status.TabIndex = 295
        Me.GroupBox2_status.TabStop = False
        Me.GroupBox2_status.Text = "2. สถานะการดำเนินงาน"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 16)
        Me.Label5.TabIndex = 297
        Me.Label5.Text = "วันที่ดำเนินการสำเร็จ :"
        '
        'ComboBox_status
        '
        Me.ComboBox_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_status.Location = New System.Drawing.Point(502, 22)
        Me.ComboBox_status.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_status.Name = "ComboBox_status"
        Me.ComboBox_status.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_status.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBox_status.Size = New System.Drawing.Size(176, 24)
        Me.ComboBox_status.TabIndex = 285
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(381, 27)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl1.TabIndex = 77
        Me.LabelControl1.Text = "สถานะดำเนินงาน"
        '
        'DateTimePicker3_Succes
        '
        Me.DateTimePicker3_Succes.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3_Succes.Location = New System.Drawing.Point(163, 21)
        Me.DateTimePicker3_Succes.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DateTimePicker3_Succes.Name = "DateTimePicker3_Succes"
        Me.DateTimePicker3_Succes.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker3_Succes.TabIndex = 75
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(424, 76)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl18.TabIndex = 303
        Me.LabelControl18.Text = "จำนวนวัน :"
        '
        'Txt_Amont_Day
        '
        Me.Txt_Amont_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Amont_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Amont_Day.Location = New System.Drawing.Point(494, 71)
        Me.Txt_Amont_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amont_Day.Name = "Txt_Amont_Day"
        Me.Txt_Amont_Day.Size = New System.Drawing.Size(183, 26)
        Me.Txt_Amont_Day.TabIndex = 302
        Me.Txt_Amont_Day.Text = "0"
        Me.Txt_Amont_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_plan_task_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 282)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_plan_task_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แผนการดำเนินการสร้างบ้าน"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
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
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_home_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_task_name As TextBox
    Friend WithEvents DateTimePicker2_End As DateTimePicker
    Friend WithEvents DateTimePicker1_Start As DateTimePicker
    Friend WithEvents lbl_task_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2_status As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBox_status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker3_Succes As DateTimePicker
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Amont_Day As TextBox
End Class
