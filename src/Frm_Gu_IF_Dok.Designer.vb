<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Gu_IF_Dok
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Gu_IF_Dok))
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type_Pay = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type_Dok = New System.Windows.Forms.ComboBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Dok_Persen = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Amout_Day = New DevExpress.XtraEditors.LabelControl()
        Me.Combo3_Amout_Day = New System.Windows.Forms.ComboBox()
        Me.ComboBo1_Type_Cycle = New System.Windows.Forms.ComboBox()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox2_Cycle = New System.Windows.Forms.ComboBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_PriceS_Net = New System.Windows.Forms.TextBox()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bath_Day = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Select_OK = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Del1 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.Combo_Type_Pay)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.Combo_Type_Dok)
        Me.GroupControl3.Controls.Add(Me.LabelControl25)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.Combo_Dok_Persen)
        Me.GroupControl3.Controls.Add(Me.LabelControl24)
        Me.GroupControl3.Controls.Add(Me.Lbl_Amout_Day)
        Me.GroupControl3.Controls.Add(Me.Combo3_Amout_Day)
        Me.GroupControl3.Controls.Add(Me.ComboBo1_Type_Cycle)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.ComboBox2_Cycle)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.Txt_PriceS_Net)
        Me.GroupControl3.Controls.Add(Me.Btn_OK)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.Txt_Bath_Day)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1151, 142)
        Me.GroupControl3.TabIndex = 94
        Me.GroupControl3.Text = "อัตราการกู้และค่าปรับ"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(301, 104)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl1.TabIndex = 345
        Me.LabelControl1.Text = "บาท"
        '
        'Combo_Type_Pay
        '
        Me.Combo_Type_Pay.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Pay.FormattingEnabled = True
        Me.Combo_Type_Pay.Items.AddRange(New Object() {"ดอกเบี้ย", "ดอกเบี้ย+เงินต้น"})
        Me.Combo_Type_Pay.Location = New System.Drawing.Point(127, 68)
        Me.Combo_Type_Pay.Name = "Combo_Type_Pay"
        Me.Combo_Type_Pay.Size = New System.Drawing.Size(169, 26)
        Me.Combo_Type_Pay.TabIndex = 344
        Me.Combo_Type_Pay.Text = "ดอกเบี้ย"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(48, 73)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl6.TabIndex = 343
        Me.LabelControl6.Text = "การชำระ  :"
        '
        'Combo_Type_Dok
        '
        Me.Combo_Type_Dok.Enabled = False
        Me.Combo_Type_Dok.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Dok.FormattingEnabled = True
        Me.Combo_Type_Dok.Items.AddRange(New Object() {"ดอกเบี้ยคงที่", "ดอกเบี้ยลดต้นลดดอก"})
        Me.Combo_Type_Dok.Location = New System.Drawing.Point(719, 34)
        Me.Combo_Type_Dok.Name = "Combo_Type_Dok"
        Me.Combo_Type_Dok.Size = New System.Drawing.Size(201, 26)
        Me.Combo_Type_Dok.TabIndex = 342
        Me.Combo_Type_Dok.Text = "ดอกเบี้ยคงที่"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(624, 39)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl25.TabIndex = 341
        Me.LabelControl25.Text = "การคิดดอกเบี้ย :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(936, 71)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl23.TabIndex = 340
        Me.LabelControl23.Text = " %"
        '
        'Combo_Dok_Persen
        '
        Me.Combo_Dok_Persen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Dok_Persen.FormattingEnabled = True
        Me.Combo_Dok_Persen.Location = New System.Drawing.Point(719, 67)
        Me.Combo_Dok_Persen.Name = "Combo_Dok_Persen"
        Me.Combo_Dok_Persen.Size = New System.Drawing.Size(201, 26)
        Me.Combo_Dok_Persen.TabIndex = 339
        Me.Combo_Dok_Persen.Text = "0.00"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(609, 71)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl24.TabIndex = 338
        Me.LabelControl24.Text = "อัตราดอกเบี้ย / ปี :"
        '
        'Lbl_Amout_Day
        '
        Me.Lbl_Amout_Day.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Amout_Day.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Amout_Day.Appearance.Options.UseFont = True
        Me.Lbl_Amout_Day.Appearance.Options.UseForeColor = True
        Me.Lbl_Amout_Day.Location = New System.Drawing.Point(351, 104)
        Me.Lbl_Amout_Day.Name = "Lbl_Amout_Day"
        Me.Lbl_Amout_Day.Size = New System.Drawing.Size(68, 16)
        Me.Lbl_Amout_Day.TabIndex = 337
        Me.Lbl_Amout_Day.Text = "รอบทุกๆวัน :"
        '
        'Combo3_Amout_Day
        '
        Me.Combo3_Amout_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo3_Amout_Day.FormattingEnabled = True
        Me.Combo3_Amout_Day.Location = New System.Drawing.Point(438, 99)
        Me.Combo3_Amout_Day.Name = "Combo3_Amout_Day"
        Me.Combo3_Amout_Day.Size = New System.Drawing.Size(127, 26)
        Me.Combo3_Amout_Day.TabIndex = 336
        Me.Combo3_Amout_Day.Text = "1"
        '
        'ComboBo1_Type_Cycle
        '
        Me.ComboBo1_Type_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBo1_Type_Cycle.FormattingEnabled = True
        Me.ComboBo1_Type_Cycle.Items.AddRange(New Object() {"รายวัน", "รายเดือน", "รายปี"})
        Me.ComboBo1_Type_Cycle.Location = New System.Drawing.Point(438, 34)
        Me.ComboBo1_Type_Cycle.Name = "ComboBo1_Type_Cycle"
        Me.ComboBo1_Type_Cycle.Size = New System.Drawing.Size(126, 26)
        Me.ComboBo1_Type_Cycle.TabIndex = 335
        Me.ComboBo1_Type_Cycle.Text = "รายเดือน"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(316, 42)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl21.TabIndex = 334
        Me.LabelControl21.Text = "ประเภทการผ่อน  :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(351, 72)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl14.TabIndex = 329
        Me.LabelControl14.Text = "จำนวนงวด  :"
        '
        'ComboBox2_Cycle
        '
        Me.ComboBox2_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2_Cycle.FormattingEnabled = True
        Me.ComboBox2_Cycle.Location = New System.Drawing.Point(438, 67)
        Me.ComboBox2_Cycle.Name = "ComboBox2_Cycle"
        Me.ComboBox2_Cycle.Size = New System.Drawing.Size(126, 26)
        Me.ComboBox2_Cycle.TabIndex = 330
        Me.ComboBox2_Cycle.Text = "12"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(572, 71)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl15.TabIndex = 331
        Me.LabelControl15.Text = "งวด"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(68, 42)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl16.TabIndex = 332
        Me.LabelControl16.Text = "เงินกู้  :"
        '
        'Txt_PriceS_Net
        '
        Me.Txt_PriceS_Net.BackColor = System.Drawing.Color.White
        Me.Txt_PriceS_Net.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PriceS_Net.Location = New System.Drawing.Point(127, 36)
        Me.Txt_PriceS_Net.Multiline = True
        Me.Txt_PriceS_Net.Name = "Txt_PriceS_Net"
        Me.Txt_PriceS_Net.Size = New System.Drawing.Size(169, 28)
        Me.Txt_PriceS_Net.TabIndex = 333
        Me.Txt_PriceS_Net.Text = "0.00"
        Me.Txt_PriceS_Net.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.ImageOptions.Image = CType(resources.GetObject("Btn_OK.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_OK.Location = New System.Drawing.Point(974, 54)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(152, 40)
        Me.Btn_OK.TabIndex = 172
        Me.Btn_OK.Text = "+ บันทึก"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(29, 104)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 171
        Me.LabelControl2.Text = "ค่าปรับ / วัน  :"
        '
        'Txt_Bath_Day
        '
        Me.Txt_Bath_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Bath_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bath_Day.Location = New System.Drawing.Point(127, 99)
        Me.Txt_Bath_Day.Name = "Txt_Bath_Day"
        Me.Txt_Bath_Day.Size = New System.Drawing.Size(169, 26)
        Me.Txt_Bath_Day.TabIndex = 161
        Me.Txt_Bath_Day.Text = "0.00"
        Me.Txt_Bath_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 142)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1151, 432)
        Me.GroupControl1.TabIndex = 95
        Me.GroupControl1.Text = "รายการอัตราและค่าปรับ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1147, 398)
        Me.DataGridView1.TabIndex = 1
        '
        'Column11
        '
        Me.Column11.FillWeight = 1.0!
        Me.Column11.HeaderText = "RowsID"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Visible = False
        '
        'Column1
        '
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column2.FillWeight = 50.0!
        Me.Column2.HeaderText = "ลำดับ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column3
        '
        Me.Column3.FillWeight = 160.0!
        Me.Column3.HeaderText = "เงินกู้"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column4.FillWeight = 160.0!
        Me.Column4.HeaderText = "การชำระ"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column5.FillWeight = 160.0!
        Me.Column5.HeaderText = "ประเภทการผ่อน"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column6.HeaderText = "จำนวนงวด"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column7.FillWeight = 160.0!
        Me.Column7.HeaderText = "รอบทุกๆ..วัน"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column8.FillWeight = 180.0!
        Me.Column8.HeaderText = "การคิดดอกเบี้ย"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle37
        Me.Column9.FillWeight = 160.0!
        Me.Column9.HeaderText = "อัตราดอกเบี้ย %"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle38
        Me.Column10.HeaderText = "ค่าปรับ/วัน"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 574)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1151, 34)
        Me.PanelControl2.TabIndex = 96
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(490, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(191, 18)
        Me.LabelControl3.TabIndex = 168
        Me.LabelControl3.Text = "** ดับเบิลคลิ๊กที่ชื่อเพื่อเลือก**"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Select_OK, Me.Btn_Del1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(269, 88)
        '
        'Btn_Select_OK
        '
        Me.Btn_Select_OK.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_OK.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_OK.Image = CType(resources.GetObject("Btn_Select_OK.Image"), System.Drawing.Image)
        Me.Btn_Select_OK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Select_OK.Name = "Btn_Select_OK"
        Me.Btn_Select_OK.Size = New System.Drawing.Size(268, 42)
        Me.Btn_Select_OK.Text = "1. นำไปใช้ในการคำนวน"
        '
        'Btn_Del1
        '
        Me.Btn_Del1.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Del1.ForeColor = System.Drawing.Color.Red
        Me.Btn_Del1.Image = CType(resources.GetObject("Btn_Del1.Image"), System.Drawing.Image)
        Me.Btn_Del1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Del1.Name = "Btn_Del1"
        Me.Btn_Del1.Size = New System.Drawing.Size(268, 42)
        Me.Btn_Del1.Text = "2. เอารายการนี้ออก"
        '
        'Frm_Gu_IF_Dok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 608)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.Name = "Frm_Gu_IF_Dok"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แผนการกู้"
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bath_Day As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Type_Pay As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Type_Dok As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Dok_Persen As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Amout_Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo3_Amout_Day As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBo1_Type_Cycle As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox2_Cycle As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_PriceS_Net As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Select_OK As ToolStripMenuItem
    Friend WithEvents Btn_Del1 As ToolStripMenuItem
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
End Class
