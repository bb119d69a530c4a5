<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_PR_Create_bill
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_PR_Create_bill))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DateTimePicker2_Required = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_division_name = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.combo_Status = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker3_approved_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.combo_approved_by = New System.Windows.Forms.ComboBox()
        Me.txt_suppiler_name = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_suppiler_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.Combo_EM_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_bill_Number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl2_item = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1_insertPR = New System.Windows.Forms.DataGridView()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_division_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_suppiler_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_bill_Number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2_item, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2_item.SuspendLayout()
        CType(Me.DataGridView1_insertPR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.Tomato
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1198, 20)
        Me.Lbl_Title.TabIndex = 50
        Me.Lbl_Title.Text = "สร้างใบขอซื้อ"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.DateTimePicker2_Required)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txt_division_name)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.combo_Status)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker3_approved_date)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.combo_approved_by)
        Me.GroupControl1.Controls.Add(Me.txt_suppiler_name)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txt_suppiler_code)
        Me.GroupControl1.Controls.Add(Me.Combo_EM_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.Txt_bill_Number)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 20)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1198, 119)
        Me.GroupControl1.TabIndex = 215
        Me.GroupControl1.Text = "1. ข้อมูลใบขอซื้อ"
        '
        'DateTimePicker2_Required
        '
        Me.DateTimePicker2_Required.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePicker2_Required.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePicker2_Required.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_Required.Location = New System.Drawing.Point(406, 85)
        Me.DateTimePicker2_Required.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2_Required.Name = "DateTimePicker2_Required"
        Me.DateTimePicker2_Required.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker2_Required.TabIndex = 261
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(326, 89)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl2.TabIndex = 260
        Me.LabelControl2.Text = "วันที่ต้องการ :"
        '
        'txt_division_name
        '
        Me.txt_division_name.EditValue = ""
        Me.txt_division_name.Location = New System.Drawing.Point(406, 56)
        Me.txt_division_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_division_name.Name = "txt_division_name"
        Me.txt_division_name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_division_name.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_division_name.Properties.Appearance.Options.UseFont = True
        Me.txt_division_name.Properties.Appearance.Options.UseForeColor = True
        Me.txt_division_name.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_division_name.Size = New System.Drawing.Size(200, 24)
        Me.txt_division_name.TabIndex = 259
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(332, 61)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl1.TabIndex = 258
        Me.LabelControl1.Text = "ฝ่าย/แผนก :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(624, 61)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl12.TabIndex = 257
        Me.LabelControl12.Text = "สถานะ :"
        '
        'combo_Status
        '
        Me.combo_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combo_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo_Status.BackColor = System.Drawing.SystemColors.Info
        Me.combo_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_Status.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_Status.ForeColor = System.Drawing.Color.Red
        Me.combo_Status.FormattingEnabled = True
        Me.combo_Status.Location = New System.Drawing.Point(675, 57)
        Me.combo_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.combo_Status.Name = "combo_Status"
        Me.combo_Status.Size = New System.Drawing.Size(200, 25)
        Me.combo_Status.TabIndex = 256
        '
        'DateTimePicker3_approved_date
        '
        Me.DateTimePicker3_approved_date.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePicker3_approved_date.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePicker3_approved_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3_approved_date.Location = New System.Drawing.Point(986, 85)
        Me.DateTimePicker3_approved_date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker3_approved_date.Name = "DateTimePicker3_approved_date"
        Me.DateTimePicker3_approved_date.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker3_approved_date.TabIndex = 255
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(916, 90)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl11.TabIndex = 254
        Me.LabelControl11.Text = "วันที่อนุมัติ :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(931, 64)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl9.TabIndex = 253
        Me.LabelControl9.Text = "ผู้อนุมัติ :"
        '
        'combo_approved_by
        '
        Me.combo_approved_by.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combo_approved_by.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo_approved_by.BackColor = System.Drawing.SystemColors.Info
        Me.combo_approved_by.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_approved_by.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_approved_by.ForeColor = System.Drawing.Color.Black
        Me.combo_approved_by.FormattingEnabled = True
        Me.combo_approved_by.Location = New System.Drawing.Point(986, 57)
        Me.combo_approved_by.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.combo_approved_by.Name = "combo_approved_by"
        Me.combo_approved_by.Size = New System.Drawing.Size(200, 25)
        Me.combo_approved_by.TabIndex = 252
        '
        'txt_suppiler_name
        '
        Me.txt_suppiler_name.BackColor = System.Drawing.Color.White
        Me.txt_suppiler_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_suppiler_name.Location = New System.Drawing.Point(612, 27)
        Me.txt_suppiler_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_suppiler_name.Name = "txt_suppiler_name"
        Me.txt_suppiler_name.ReadOnly = True
        Me.txt_suppiler_name.Size = New System.Drawing.Size(574, 26)
        Me.txt_suppiler_name.TabIndex = 251
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(24, 92)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl6.TabIndex = 239
        Me.LabelControl6.Text = "ชื่อผู้ขอซื้อ :"
        '
        'txt_suppiler_code
        '
        Me.txt_suppiler_code.EditValue = ""
        Me.txt_suppiler_code.Location = New System.Drawing.Point(406, 27)
        Me.txt_suppiler_code.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_suppiler_code.Name = "txt_suppiler_code"
        Me.txt_suppiler_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_suppiler_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_suppiler_code.Properties.Appearance.Options.UseFont = True
        Me.txt_suppiler_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_suppiler_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_suppiler_code.Size = New System.Drawing.Size(200, 24)
        Me.txt_suppiler_code.TabIndex = 249
        '
        'Combo_EM_Name
        '
        Me.Combo_EM_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_EM_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EM_Name.BackColor = System.Drawing.Color.White
        Me.Combo_EM_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_EM_Name.ForeColor = System.Drawing.Color.Black
        Me.Combo_EM_Name.FormattingEnabled = True
        Me.Combo_EM_Name.Location = New System.Drawing.Point(96, 87)
        Me.Combo_EM_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_EM_Name.Name = "Combo_EM_Name"
        Me.Combo_EM_Name.Size = New System.Drawing.Size(200, 26)
        Me.Combo_EM_Name.TabIndex = 238
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(318, 32)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl19.TabIndex = 248
        Me.LabelControl19.Text = "รหัสผู้จำหน่าย :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(96, 56)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 26)
        Me.DateTimePicker1.TabIndex = 237
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(25, 63)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl8.TabIndex = 236
        Me.LabelControl8.Text = "วันที่ขอซื้อ :"
        '
        'Txt_bill_Number
        '
        Me.Txt_bill_Number.EditValue = ""
        Me.Txt_bill_Number.Location = New System.Drawing.Point(96, 27)
        Me.Txt_bill_Number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_bill_Number.Name = "Txt_bill_Number"
        Me.Txt_bill_Number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_bill_Number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_bill_Number.Properties.Appearance.Options.UseFont = True
        Me.Txt_bill_Number.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_bill_Number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_bill_Number.Size = New System.Drawing.Size(200, 24)
        Me.Txt_bill_Number.TabIndex = 235
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 30)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl5.TabIndex = 234
        Me.LabelControl5.Text = "เลขที่เอกสาร :"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_ad, Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(190, 80)
        '
        'Btn_Open_ad
        '
        Me.Btn_Open_ad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_ad.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_ad.Image = My.Resources.Resources.addfooter_32x32
        Me.Btn_Open_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_ad.Name = "Btn_Open_ad"
        Me.Btn_Open_ad.Size = New System.Drawing.Size(189, 38)
        Me.Btn_Open_ad.Text = "1. +เพิ่มรายการ"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = My.Resources.Resources.clear_32x32
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(189, 38)
        Me.Btn_Delete.Text = "2. ลบรายการ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Txt_Remark)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 559)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1198, 60)
        Me.PanelControl1.TabIndex = 218
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(96, 7)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(510, 26)
        Me.Txt_Remark.TabIndex = 229
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(23, 12)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 16)
        Me.Label14.TabIndex = 228
        Me.Label14.Text = "หมายเหตุ :"
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(1023, 7)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(170, 48)
        Me.btn_Save.TabIndex = 183
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl2_item
        '
        Me.GroupControl2_item.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2_item.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2_item.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2_item.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2_item.Controls.Add(Me.DataGridView1_insertPR)
        Me.GroupControl2_item.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2_item.Location = New System.Drawing.Point(0, 139)
        Me.GroupControl2_item.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl2_item.Name = "GroupControl2_item"
        Me.GroupControl2_item.Size = New System.Drawing.Size(1198, 420)
        Me.GroupControl2_item.TabIndex = 219
        Me.GroupControl2_item.Text = "2. สินค้าที่ขอซื้อ"
        '
        'DataGridView1_insertPR
        '
        Me.DataGridView1_insertPR.AllowUserToAddRows = False
        Me.DataGridView1_insertPR.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1_insertPR.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1_insertPR.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_insertPR.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1_insertPR.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_insertPR.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1_insertPR.ColumnHeadersHeight = 30
        Me.DataGridView1_insertPR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column14, Me.Column6, Me.Column1, Me.Column2, Me.Column3, Me.Column5, Me.Column7, Me.Column4, Me.Column8, Me.Column10, Me.Column9})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_insertPR.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1_insertPR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_insertPR.EnableHeadersVisualStyles = False
        Me.DataGridView1_insertPR.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1_insertPR.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1_insertPR.Name = "DataGridView1_insertPR"
        Me.DataGridView1_insertPR.RowHeadersVisible = False
        Me.DataGridView1_insertPR.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1_insertPR.RowTemplate.Height = 24
        Me.DataGridView1_insertPR.Size = New System.Drawing.Size(1194, 395)
        Me.DataGridView1_insertPR.TabIndex = 117
        '
        'Column11
        '
        Me.Column11.FillWeight = 50.0!
        Me.Column11.HeaderText = "category_id"
        Me.Column11.Name = "Column11"
        '
        'Column14
        '
        Me.Column14.FillWeight = 50.0!
        Me.Column14.HeaderText = "item_id"
        Me.Column14.Name = "Column14"
        '
        'Column6
        '
        Me.Column6.FillWeight = 40.0!
        Me.Column6.HeaderText = "..."
        Me.Column6.Name = "Column6"
        Me.Column6.Text = "..."
        Me.Column6.ToolTipText = "เพิ่มหรือลบออก"
        Me.Column6.UseColumnTextForButtonValue = True
        '
        'Column1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "รหัสรายการ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.FillWeight = 200.0!
        Me.Column3.HeaderText = "ชื่อวัสดุ"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.HeaderText = "หน่วยนับ"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "หมายเหตุ"
        Me.Column7.Name = "Column7"
        '
        'Column4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column4.HeaderText = "จำนวน"
        Me.Column4.Name = "Column4"
        '
        'Column8
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column8.HeaderText = "ราคา/หน่วย"
        Me.Column8.Name = "Column8"
        '
        'Column10
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column10.HeaderText = "ค่าบริการ/หน่วย"
        Me.Column10.Name = "Column10"
        '
        'Column9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column9.HeaderText = "รวมราคา"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'frm_PR_Create_bill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1198, 619)
        Me.Controls.Add(Me.GroupControl2_item)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_PR_Create_bill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สร้างใบขอซื้อ"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_division_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_suppiler_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_bill_Number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl2_item, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2_item.ResumeLayout(False)
        CType(Me.DataGridView1_insertPR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents combo_Status As ComboBox
    Friend WithEvents DateTimePicker3_approved_date As DateTimePicker
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents combo_approved_by As ComboBox
    Friend WithEvents txt_suppiler_name As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_suppiler_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Combo_EM_Name As ComboBox
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_bill_Number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_ad As ToolStripMenuItem
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Remark As TextBox
    Private WithEvents Label14 As Label
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl2_item As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1_insertPR As DataGridView
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewButtonColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents txt_division_name As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_Required As DateTimePicker
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
