<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Project_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Project_ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Txt_Project_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Floman_LineID = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Floman_Email = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Floman_PS = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Floman_Phone = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Floman_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Floman_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Money2 = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_End = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1_Start = New System.Windows.Forms.DateTimePicker()
        Me.Combo_Book_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Money1 = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_BookID = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_category = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Txt_Amont_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.Txt_Project_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(1029, 28)
        Me.Lbl_Title.TabIndex = 45
        Me.Lbl_Title.Text = "จัดการข้อมูลโครงการ"
        '
        'Txt_Project_ID
        '
        Me.Txt_Project_ID.EditValue = ""
        Me.Txt_Project_ID.Location = New System.Drawing.Point(116, 23)
        Me.Txt_Project_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_ID.Name = "Txt_Project_ID"
        Me.Txt_Project_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Project_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Project_ID.Size = New System.Drawing.Size(392, 24)
        Me.Txt_Project_ID.TabIndex = 203
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(31, 23)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl1.TabIndex = 202
        Me.LabelControl1.Text = "รหัสโครงการ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(28, 84)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 208
        Me.LabelControl2.Text = "ที่อยูโครงการ :"
        '
        'Txt_Project_Address
        '
        Me.Txt_Project_Address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_Address.Location = New System.Drawing.Point(116, 79)
        Me.Txt_Project_Address.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_Address.Multiline = True
        Me.Txt_Project_Address.Name = "Txt_Project_Address"
        Me.Txt_Project_Address.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Project_Address.Size = New System.Drawing.Size(392, 56)
        Me.Txt_Project_Address.TabIndex = 209
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(37, 55)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl4.TabIndex = 206
        Me.LabelControl4.Text = "ชื่อโครงการ :"
        '
        'Txt_Project_Name
        '
        Me.Txt_Project_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_Name.Location = New System.Drawing.Point(116, 50)
        Me.Txt_Project_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_Name.Name = "Txt_Project_Name"
        Me.Txt_Project_Name.Size = New System.Drawing.Size(392, 26)
        Me.Txt_Project_Name.TabIndex = 207
        '
        'Txt_Floman_LineID
        '
        Me.Txt_Floman_LineID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Floman_LineID.Location = New System.Drawing.Point(668, 110)
        Me.Txt_Floman_LineID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Floman_LineID.Name = "Txt_Floman_LineID"
        Me.Txt_Floman_LineID.Size = New System.Drawing.Size(310, 26)
        Me.Txt_Floman_LineID.TabIndex = 221
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(602, 115)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl15.TabIndex = 220
        Me.LabelControl15.Text = "ไลน์ไอดี :"
        '
        'Txt_Floman_Email
        '
        Me.Txt_Floman_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Floman_Email.Location = New System.Drawing.Point(668, 81)
        Me.Txt_Floman_Email.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Floman_Email.Name = "Txt_Floman_Email"
        Me.Txt_Floman_Email.Size = New System.Drawing.Size(311, 26)
        Me.Txt_Floman_Email.TabIndex = 219
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(613, 85)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl14.TabIndex = 218
        Me.LabelControl14.Text = "อีเมลล์ :"
        '
        'Txt_Floman_PS
        '
        Me.Txt_Floman_PS.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Floman_PS.Location = New System.Drawing.Point(668, 23)
        Me.Txt_Floman_PS.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Floman_PS.Name = "Txt_Floman_PS"
        Me.Txt_Floman_PS.Size = New System.Drawing.Size(311, 26)
        Me.Txt_Floman_PS.TabIndex = 217
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(572, 28)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl7.TabIndex = 216
        Me.LabelControl7.Text = "ตำแหน่งผู้ดูแล :"
        '
        'Txt_Floman_Phone
        '
        Me.Txt_Floman_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Floman_Phone.Location = New System.Drawing.Point(668, 52)
        Me.Txt_Floman_Phone.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Floman_Phone.Name = "Txt_Floman_Phone"
        Me.Txt_Floman_Phone.Size = New System.Drawing.Size(311, 26)
        Me.Txt_Floman_Phone.TabIndex = 215
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(602, 57)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 214
        Me.LabelControl6.Text = "เบอรโทร :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(74, 172)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl3.TabIndex = 212
        Me.LabelControl3.Text = "ที่อยู :"
        '
        'Txt_Floman_Name
        '
        Me.Txt_Floman_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Floman_Name.Location = New System.Drawing.Point(116, 138)
        Me.Txt_Floman_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Floman_Name.Name = "Txt_Floman_Name"
        Me.Txt_Floman_Name.Size = New System.Drawing.Size(391, 26)
        Me.Txt_Floman_Name.TabIndex = 211
        '
        'Txt_Floman_Address
        '
        Me.Txt_Floman_Address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Floman_Address.Location = New System.Drawing.Point(116, 167)
        Me.Txt_Floman_Address.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Floman_Address.Multiline = True
        Me.Txt_Floman_Address.Name = "Txt_Floman_Address"
        Me.Txt_Floman_Address.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Floman_Address.Size = New System.Drawing.Size(391, 55)
        Me.Txt_Floman_Address.TabIndex = 213
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(51, 143)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl5.TabIndex = 210
        Me.LabelControl5.Text = "ชื่อผู้ดูแล :"
        '
        'Txt_Project_Money2
        '
        Me.Txt_Project_Money2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Project_Money2.Location = New System.Drawing.Point(349, 21)
        Me.Txt_Project_Money2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_Money2.Name = "Txt_Project_Money2"
        Me.Txt_Project_Money2.Size = New System.Drawing.Size(159, 27)
        Me.Txt_Project_Money2.TabIndex = 238
        Me.Txt_Project_Money2.Text = "0.00"
        Me.Txt_Project_Money2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(284, 25)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl17.TabIndex = 237
        Me.LabelControl17.Text = "ค่าที่ดิน :"
        '
        'Txt_Project_Remark
        '
        Me.Txt_Project_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_Remark.Location = New System.Drawing.Point(116, 108)
        Me.Txt_Project_Remark.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_Remark.Name = "Txt_Project_Remark"
        Me.Txt_Project_Remark.Size = New System.Drawing.Size(392, 26)
        Me.Txt_Project_Remark.TabIndex = 234
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(40, 113)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl16.TabIndex = 233
        Me.LabelControl16.Text = "หมายเหตุ :"
        '
        'DateTimePicker2_End
        '
        Me.DateTimePicker2_End.CalendarFont = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_End.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_End.Location = New System.Drawing.Point(96, 85)
        Me.DateTimePicker2_End.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2_End.Name = "DateTimePicker2_End"
        Me.DateTimePicker2_End.Size = New System.Drawing.Size(310, 24)
        Me.DateTimePicker2_End.TabIndex = 232
        '
        'DateTimePicker1_Start
        '
        Me.DateTimePicker1_Start.CalendarFont = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Start.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Start.Location = New System.Drawing.Point(96, 56)
        Me.DateTimePicker1_Start.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1_Start.Name = "DateTimePicker1_Start"
        Me.DateTimePicker1_Start.Size = New System.Drawing.Size(310, 24)
        Me.DateTimePicker1_Start.TabIndex = 231
        '
        'Combo_Book_Name
        '
        Me.Combo_Book_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Book_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Book_Name.BackColor = System.Drawing.Color.White
        Me.Combo_Book_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Book_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Book_Name.ForeColor = System.Drawing.Color.Black
        Me.Combo_Book_Name.FormattingEnabled = True
        Me.Combo_Book_Name.Location = New System.Drawing.Point(116, 50)
        Me.Combo_Book_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Book_Name.Name = "Combo_Book_Name"
        Me.Combo_Book_Name.Size = New System.Drawing.Size(392, 26)
        Me.Combo_Book_Name.TabIndex = 230
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(29, 92)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl12.TabIndex = 228
        Me.LabelControl12.Text = "วันสิ้นสุด :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(35, 60)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl13.TabIndex = 226
        Me.LabelControl13.Text = "วันที่เริ่ม :"
        '
        'Txt_Project_Money1
        '
        Me.Txt_Project_Money1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_Money1.Location = New System.Drawing.Point(116, 21)
        Me.Txt_Project_Money1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_Money1.Name = "Txt_Project_Money1"
        Me.Txt_Project_Money1.Size = New System.Drawing.Size(160, 26)
        Me.Txt_Project_Money1.TabIndex = 223
        Me.Txt_Project_Money1.Text = "0.00"
        Me.Txt_Project_Money1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(27, 26)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl11.TabIndex = 222
        Me.LabelControl11.Text = "มูลค่าสัญญา :"
        '
        'Txt_Project_BookID
        '
        Me.Txt_Project_BookID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Project_BookID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_BookID.Location = New System.Drawing.Point(116, 79)
        Me.Txt_Project_BookID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Project_BookID.Name = "Txt_Project_BookID"
        Me.Txt_Project_BookID.ReadOnly = True
        Me.Txt_Project_BookID.Size = New System.Drawing.Size(392, 26)
        Me.Txt_Project_BookID.TabIndex = 221
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(37, 84)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl8.TabIndex = 220
        Me.LabelControl8.Text = "เลขที่บัญชี :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(26, 57)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl9.TabIndex = 218
        Me.LabelControl9.Text = "ชื่อสมุดบัญชี :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 442)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1029, 61)
        Me.PanelControl1.TabIndex = 213
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(470, 15)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(181, 40)
        Me.btn_Save.TabIndex = 183
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 28)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1029, 243)
        Me.PanelControl2.TabIndex = 214
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Floman_LineID)
        Me.GroupBox1.Controls.Add(Me.Txt_Project_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl15)
        Me.GroupBox1.Controls.Add(Me.Txt_Floman_Address)
        Me.GroupBox1.Controls.Add(Me.Txt_Floman_Email)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.Txt_Floman_Phone)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Floman_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Project_Address)
        Me.GroupBox1.Controls.Add(Me.Txt_Project_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Floman_PS)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 230)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลโครงการ"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupBox3)
        Me.PanelControl3.Controls.Add(Me.GroupBox2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 271)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1029, 167)
        Me.PanelControl3.TabIndex = 184
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl18)
        Me.GroupBox3.Controls.Add(Me.Txt_Amont_Day)
        Me.GroupBox3.Controls.Add(Me.LabelControl10)
        Me.GroupBox3.Controls.Add(Me.Combo_category)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker2_End)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1_Start)
        Me.GroupBox3.Controls.Add(Me.LabelControl13)
        Me.GroupBox3.Controls.Add(Me.LabelControl12)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(587, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(428, 147)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "3. ข้อมูลแผนงานโครงการ"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(13, 30)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl10.TabIndex = 290
        Me.LabelControl10.Text = "อยู่เขตพื้นที่ :"
        '
        'Combo_category
        '
        Me.Combo_category.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_category.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_category.BackColor = System.Drawing.Color.White
        Me.Combo_category.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_category.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_category.FormattingEnabled = True
        Me.Combo_category.Location = New System.Drawing.Point(96, 25)
        Me.Combo_category.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_category.Name = "Combo_category"
        Me.Combo_category.Size = New System.Drawing.Size(310, 26)
        Me.Combo_category.TabIndex = 289
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txt_Project_BookID)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.Txt_Project_Money2)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.LabelControl17)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.Txt_Project_Remark)
        Me.GroupBox2.Controls.Add(Me.Txt_Project_Money1)
        Me.GroupBox2.Controls.Add(Me.LabelControl16)
        Me.GroupBox2.Controls.Add(Me.Combo_Book_Name)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(15, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(542, 147)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. ข้อมูลการบริหาร"
        '
        'Txt_Amont_Day
        '
        Me.Txt_Amont_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Amont_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Amont_Day.Location = New System.Drawing.Point(96, 113)
        Me.Txt_Amont_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amont_Day.Name = "Txt_Amont_Day"
        Me.Txt_Amont_Day.Size = New System.Drawing.Size(310, 26)
        Me.Txt_Amont_Day.TabIndex = 291
        Me.Txt_Amont_Day.Text = "0"
        Me.Txt_Amont_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(26, 118)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl18.TabIndex = 292
        Me.LabelControl18.Text = "จำนวนวัน :"
        '
        'frm_Project_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 503)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frm_Project_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการโครงการ"
        CType(Me.Txt_Project_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Txt_Project_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Address As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Name As TextBox
    Friend WithEvents Txt_Floman_PS As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Floman_Phone As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Floman_Name As TextBox
    Friend WithEvents Txt_Floman_Address As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Money1 As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_BookID As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Floman_LineID As TextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Floman_Email As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Combo_Book_Name As ComboBox
    Friend WithEvents DateTimePicker2_End As DateTimePicker
    Friend WithEvents DateTimePicker1_Start As DateTimePicker
    Friend WithEvents Txt_Project_Remark As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Money2 As TextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_category As ComboBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Amont_Day As TextBox
End Class
