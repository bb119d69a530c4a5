<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_interested_Follo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_interested_Follo))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Detail = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_IR_ID = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_ad_Appointment = New DevExpress.XtraEditors.CheckButton()
        Me.btn_edit_status = New DevExpress.XtraEditors.CheckButton()
        Me.DateTime_Appointment = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_DateTime_Appointment = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Appointment = New System.Windows.Forms.ComboBox()
        Me.Combo_Status = New System.Windows.Forms.ComboBox()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_ad_Occupation = New DevExpress.XtraEditors.CheckButton()
        Me.btn_homeType_ad = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_home_type = New System.Windows.Forms.ComboBox()
        Me.Combo_Project_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Income = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Age = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Nic_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Occupation = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Contac = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btn_history_old = New DevExpress.XtraEditors.CheckButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lbl_Rows_ID = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(983, 25)
        Me.Lbl_Title.TabIndex = 53
        Me.Lbl_Title.Text = "บันทึกรายละเอียดการติดตาม"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(447, 23)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl3.TabIndex = 269
        Me.LabelControl3.Text = "สถานะการติดตาม :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(6, 58)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl4.TabIndex = 266
        Me.LabelControl4.Text = "รายละเอียด :"
        '
        'Txt_Detail
        '
        Me.Txt_Detail.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Detail.Location = New System.Drawing.Point(83, 52)
        Me.Txt_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Detail.Multiline = True
        Me.Txt_Detail.Name = "Txt_Detail"
        Me.Txt_Detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Detail.Size = New System.Drawing.Size(837, 96)
        Me.Txt_Detail.TabIndex = 267
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(7, 25)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl9.TabIndex = 261
        Me.LabelControl9.Text = "วันที่ติดตาม :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(83, 20)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(228, 25)
        Me.DateTimePicker1.TabIndex = 260
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(784, 152)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(136, 37)
        Me.btn_Save.TabIndex = 184
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Lbl_IR_ID
        '
        Me.Lbl_IR_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_IR_ID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_IR_ID.Appearance.Options.UseFont = True
        Me.Lbl_IR_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_IR_ID.Location = New System.Drawing.Point(261, 6)
        Me.Lbl_IR_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_IR_ID.Name = "Lbl_IR_ID"
        Me.Lbl_IR_ID.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_IR_ID.TabIndex = 270
        Me.Lbl_IR_ID.Text = "IR_ID"
        Me.Lbl_IR_ID.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.GroupBox2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(983, 339)
        Me.PanelControl1.TabIndex = 271
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_ad_Appointment)
        Me.GroupBox1.Controls.Add(Me.btn_edit_status)
        Me.GroupBox1.Controls.Add(Me.DateTime_Appointment)
        Me.GroupBox1.Controls.Add(Me.Lbl_DateTime_Appointment)
        Me.GroupBox1.Controls.Add(Me.btn_Save)
        Me.GroupBox1.Controls.Add(Me.LabelControl13)
        Me.GroupBox1.Controls.Add(Me.Combo_Appointment)
        Me.GroupBox1.Controls.Add(Me.Combo_Status)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.Txt_Detail)
        Me.GroupBox1.Controls.Add(Me.Btn_Reset)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(5, 135)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(966, 199)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "2. ข้อมูลการติดตาม"
        '
        'btn_ad_Appointment
        '
        Me.btn_ad_Appointment.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_Appointment.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btn_ad_Appointment.Appearance.Options.UseFont = True
        Me.btn_ad_Appointment.Appearance.Options.UseForeColor = True
        Me.btn_ad_Appointment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ad_Appointment.ImageOptions.Image = My.Resources.Resources.additem_16x16
        Me.btn_ad_Appointment.Location = New System.Drawing.Point(382, 155)
        Me.btn_ad_Appointment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_ad_Appointment.Name = "btn_ad_Appointment"
        Me.btn_ad_Appointment.Size = New System.Drawing.Size(34, 22)
        Me.btn_ad_Appointment.TabIndex = 284
        '
        'btn_edit_status
        '
        Me.btn_edit_status.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_status.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btn_edit_status.Appearance.Options.UseFont = True
        Me.btn_edit_status.Appearance.Options.UseForeColor = True
        Me.btn_edit_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit_status.ImageOptions.Image = My.Resources.Resources.replace_16x161
        Me.btn_edit_status.Location = New System.Drawing.Point(926, 19)
        Me.btn_edit_status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_edit_status.Name = "btn_edit_status"
        Me.btn_edit_status.Size = New System.Drawing.Size(34, 22)
        Me.btn_edit_status.TabIndex = 278
        '
        'DateTime_Appointment
        '
        Me.DateTime_Appointment.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_Appointment.Location = New System.Drawing.Point(511, 153)
        Me.DateTime_Appointment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_Appointment.Name = "DateTime_Appointment"
        Me.DateTime_Appointment.Size = New System.Drawing.Size(222, 25)
        Me.DateTime_Appointment.TabIndex = 276
        '
        'Lbl_DateTime_Appointment
        '
        Me.Lbl_DateTime_Appointment.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DateTime_Appointment.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DateTime_Appointment.Appearance.Options.UseFont = True
        Me.Lbl_DateTime_Appointment.Appearance.Options.UseForeColor = True
        Me.Lbl_DateTime_Appointment.Location = New System.Drawing.Point(457, 159)
        Me.Lbl_DateTime_Appointment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_DateTime_Appointment.Name = "Lbl_DateTime_Appointment"
        Me.Lbl_DateTime_Appointment.Size = New System.Drawing.Size(48, 16)
        Me.Lbl_DateTime_Appointment.TabIndex = 277
        Me.Lbl_DateTime_Appointment.Text = "วันที่นัด :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(19, 158)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl13.TabIndex = 275
        Me.LabelControl13.Text = "เรื่องที่นัด :"
        '
        'Combo_Appointment
        '
        Me.Combo_Appointment.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Appointment.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Appointment.BackColor = System.Drawing.Color.White
        Me.Combo_Appointment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Appointment.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Appointment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Appointment.FormattingEnabled = True
        Me.Combo_Appointment.Location = New System.Drawing.Point(83, 152)
        Me.Combo_Appointment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Appointment.Name = "Combo_Appointment"
        Me.Combo_Appointment.Size = New System.Drawing.Size(294, 27)
        Me.Combo_Appointment.TabIndex = 274
        '
        'Combo_Status
        '
        Me.Combo_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Status.BackColor = System.Drawing.Color.White
        Me.Combo_Status.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Status.FormattingEnabled = True
        Me.Combo_Status.Location = New System.Drawing.Point(556, 17)
        Me.Combo_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Status.Name = "Combo_Status"
        Me.Combo_Status.Size = New System.Drawing.Size(364, 27)
        Me.Combo_Status.TabIndex = 271
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Reset.Location = New System.Drawing.Point(317, 21)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(60, 25)
        Me.Btn_Reset.TabIndex = 270
        Me.Btn_Reset.Text = "Reset"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_ad_Occupation)
        Me.GroupBox2.Controls.Add(Me.btn_homeType_ad)
        Me.GroupBox2.Controls.Add(Me.LabelControl14)
        Me.GroupBox2.Controls.Add(Me.Combo_home_type)
        Me.GroupBox2.Controls.Add(Me.Combo_Project_Name)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.Txt_Income)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.Txt_Age)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.Txt_Nic_Name)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.Combo_Occupation)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.Txt_Contac)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(966, 124)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1. ข้อมูลผู้สนใจ"
        '
        'btn_ad_Occupation
        '
        Me.btn_ad_Occupation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_Occupation.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btn_ad_Occupation.Appearance.Options.UseFont = True
        Me.btn_ad_Occupation.Appearance.Options.UseForeColor = True
        Me.btn_ad_Occupation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ad_Occupation.ImageOptions.Image = My.Resources.Resources.additem_16x16
        Me.btn_ad_Occupation.Location = New System.Drawing.Point(382, 51)
        Me.btn_ad_Occupation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_ad_Occupation.Name = "btn_ad_Occupation"
        Me.btn_ad_Occupation.Size = New System.Drawing.Size(34, 22)
        Me.btn_ad_Occupation.TabIndex = 283
        '
        'btn_homeType_ad
        '
        Me.btn_homeType_ad.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_homeType_ad.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btn_homeType_ad.Appearance.Options.UseFont = True
        Me.btn_homeType_ad.Appearance.Options.UseForeColor = True
        Me.btn_homeType_ad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_homeType_ad.ImageOptions.Image = My.Resources.Resources.additem_16x16
        Me.btn_homeType_ad.Location = New System.Drawing.Point(926, 82)
        Me.btn_homeType_ad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_homeType_ad.Name = "btn_homeType_ad"
        Me.btn_homeType_ad.Size = New System.Drawing.Size(34, 22)
        Me.btn_homeType_ad.TabIndex = 282
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(478, 86)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl14.TabIndex = 281
        Me.LabelControl14.Text = "ประเภทบ้าน :"
        '
        'Combo_home_type
        '
        Me.Combo_home_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_home_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_home_type.BackColor = System.Drawing.Color.White
        Me.Combo_home_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_home_type.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_home_type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_home_type.FormattingEnabled = True
        Me.Combo_home_type.Location = New System.Drawing.Point(556, 79)
        Me.Combo_home_type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_home_type.Name = "Combo_home_type"
        Me.Combo_home_type.Size = New System.Drawing.Size(364, 27)
        Me.Combo_home_type.TabIndex = 280
        '
        'Combo_Project_Name
        '
        Me.Combo_Project_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Project_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Project_Name.BackColor = System.Drawing.Color.White
        Me.Combo_Project_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Project_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Project_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Project_Name.FormattingEnabled = True
        Me.Combo_Project_Name.Location = New System.Drawing.Point(556, 48)
        Me.Combo_Project_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Project_Name.Name = "Combo_Project_Name"
        Me.Combo_Project_Name.Size = New System.Drawing.Size(364, 27)
        Me.Combo_Project_Name.TabIndex = 251
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(159, 87)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl12.TabIndex = 279
        Me.LabelControl12.Text = "รายได้ต่อเดือน :"
        '
        'Txt_Income
        '
        Me.Txt_Income.BackColor = System.Drawing.Color.White
        Me.Txt_Income.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Income.Location = New System.Drawing.Point(258, 80)
        Me.Txt_Income.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Income.Name = "Txt_Income"
        Me.Txt_Income.Size = New System.Drawing.Size(158, 27)
        Me.Txt_Income.TabIndex = 278
        Me.Txt_Income.Text = "0.00"
        Me.Txt_Income.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(43, 87)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl11.TabIndex = 277
        Me.LabelControl11.Text = "อายุ :"
        '
        'Txt_Age
        '
        Me.Txt_Age.BackColor = System.Drawing.Color.White
        Me.Txt_Age.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Age.Location = New System.Drawing.Point(85, 80)
        Me.Txt_Age.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Age.Name = "Txt_Age"
        Me.Txt_Age.Size = New System.Drawing.Size(64, 27)
        Me.Txt_Age.TabIndex = 276
        Me.Txt_Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(29, 24)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl10.TabIndex = 275
        Me.LabelControl10.Text = "ชื่อเล่น :"
        '
        'Txt_Nic_Name
        '
        Me.Txt_Nic_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Nic_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Nic_Name.Location = New System.Drawing.Point(85, 17)
        Me.Txt_Nic_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Nic_Name.Name = "Txt_Nic_Name"
        Me.Txt_Nic_Name.Size = New System.Drawing.Size(331, 27)
        Me.Txt_Nic_Name.TabIndex = 274
        Me.Txt_Nic_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(34, 54)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl8.TabIndex = 273
        Me.LabelControl8.Text = "อาชีพ :"
        '
        'Combo_Occupation
        '
        Me.Combo_Occupation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Occupation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Occupation.BackColor = System.Drawing.Color.White
        Me.Combo_Occupation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Occupation.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Occupation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Occupation.FormattingEnabled = True
        Me.Combo_Occupation.Location = New System.Drawing.Point(85, 48)
        Me.Combo_Occupation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Occupation.Name = "Combo_Occupation"
        Me.Combo_Occupation.Size = New System.Drawing.Size(292, 27)
        Me.Combo_Occupation.TabIndex = 272
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(486, 55)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl1.TabIndex = 266
        Me.LabelControl1.Text = "พื่นที่สนใจ :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(457, 23)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl6.TabIndex = 264
        Me.LabelControl6.Text = "ติดต่อ/เบอร์โทร :"
        '
        'Txt_Contac
        '
        Me.Txt_Contac.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Contac.Location = New System.Drawing.Point(556, 17)
        Me.Txt_Contac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Contac.Name = "Txt_Contac"
        Me.Txt_Contac.ReadOnly = True
        Me.Txt_Contac.Size = New System.Drawing.Size(364, 27)
        Me.Txt_Contac.TabIndex = 265
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.btn_history_old)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 364)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(983, 409)
        Me.GroupControl1.TabIndex = 273
        Me.GroupControl1.Text = "รายละเอียดการติดตาม"
        '
        'btn_history_old
        '
        Me.btn_history_old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_history_old.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_history_old.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_history_old.Appearance.Options.UseFont = True
        Me.btn_history_old.Appearance.Options.UseForeColor = True
        Me.btn_history_old.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_history_old.ImageOptions.Image = My.Resources.Resources.newgroup_16x161
        Me.btn_history_old.Location = New System.Drawing.Point(836, 0)
        Me.btn_history_old.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_history_old.Name = "btn_history_old"
        Me.btn_history_old.Size = New System.Drawing.Size(142, 22)
        Me.btn_history_old.TabIndex = 285
        Me.btn_history_old.Text = "ประวัติการติดตามเก่า"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column2, Me.Column1, Me.Column3, Me.Column4, Me.Column8, Me.Column5, Me.Column6, Me.Column7})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 30
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(979, 384)
        Me.DataGridView1.TabIndex = 0
        '
        'Column12
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column12.FillWeight = 20.0!
        Me.Column12.HeaderText = "..."
        Me.Column12.Name = "Column12"
        Me.Column12.Text = "..."
        Me.Column12.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 30.0!
        Me.Column2.HeaderText = "RowsID"
        Me.Column2.Name = "Column2"
        '
        'Column1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column1.FillWeight = 30.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        '
        'Column3
        '
        Me.Column3.FillWeight = 60.0!
        Me.Column3.HeaderText = "วันที่ติดตาม"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column4.FillWeight = 160.0!
        Me.Column4.HeaderText = "รายละเอียด"
        Me.Column4.Name = "Column4"
        '
        'Column8
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column8.FillWeight = 60.0!
        Me.Column8.HeaderText = "สถานะติดตาม"
        Me.Column8.Name = "Column8"
        '
        'Column5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column5.FillWeight = 60.0!
        Me.Column5.HeaderText = "วันที่นัด"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "เรื่องที่นัด"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column7.FillWeight = 90.0!
        Me.Column7.HeaderText = "ไลน์แจ้ง พนง. แล้ว"
        Me.Column7.Name = "Column7"
        '
        'Lbl_Rows_ID
        '
        Me.Lbl_Rows_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rows_ID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Rows_ID.Appearance.Options.UseFont = True
        Me.Lbl_Rows_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Rows_ID.Location = New System.Drawing.Point(378, 6)
        Me.Lbl_Rows_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Rows_ID.Name = "Lbl_Rows_ID"
        Me.Lbl_Rows_ID.Size = New System.Drawing.Size(43, 16)
        Me.Lbl_Rows_ID.TabIndex = 274
        Me.Lbl_Rows_ID.Text = "RowsID"
        Me.Lbl_Rows_ID.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(164, 42)
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = My.Resources.Resources.clear_32x32
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(163, 38)
        Me.Btn_Delete.Text = "3. ลบข้อมูล"
        '
        'frm_interested_Follo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 773)
        Me.Controls.Add(Me.Lbl_Rows_ID)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_IR_ID)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_interested_Follo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บันทึกรายละเอียดการติดตาม"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Detail As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_IR_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Contac As TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Rows_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents Combo_Status As ComboBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Occupation As ComboBox
    Friend WithEvents Txt_Nic_Name As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Age As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Appointment As ComboBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Income As TextBox
    Friend WithEvents DateTime_Appointment As DateTimePicker
    Friend WithEvents Lbl_DateTime_Appointment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Project_Name As ComboBox
    Friend WithEvents Column12 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents btn_edit_status As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_home_type As ComboBox
    Friend WithEvents btn_homeType_ad As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_ad_Occupation As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_ad_Appointment As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_history_old As DevExpress.XtraEditors.CheckButton
End Class
