<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Loan_create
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
        Me.lbl_interest_rate = New DevExpress.XtraEditors.LabelControl()
        Me.txt_contract_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_phone = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_contract_no = New DevExpress.XtraEditors.ButtonEdit()
        Me.btn_Confrim = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_add = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_name_view = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1_start = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Lbl_Book_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Book_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Combo_LoanMode = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Radio_Reducing = New System.Windows.Forms.RadioButton()
        Me.Radio_Flat = New System.Windows.Forms.RadioButton()
        Me.Txt_Monthly = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Countvalue = New System.Windows.Forms.ComboBox()
        Me.lbl_TermCount = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Amount = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Interest_Amount = New System.Windows.Forms.TextBox()
        Me.lbl_Interest_Amount = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_interest_rate = New System.Windows.Forms.ComboBox()
        Me.Txt_Loan_Amount = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_referen_no = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txt_collateral = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2_end = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_type_name = New System.Windows.Forms.TextBox()
        Me.txt_type_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_creditor_name = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txt_creditor_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_interest_rate = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txt_contract_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.txt_type_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_creditor_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(913, 23)
        Me.Lbl_Title.TabIndex = 58
        Me.Lbl_Title.Text = "จัดการใบสัญญาเงินกู้"
        '
        'lbl_interest_rate
        '
        Me.lbl_interest_rate.Location = New System.Drawing.Point(317, 96)
        Me.lbl_interest_rate.Name = "lbl_interest_rate"
        Me.lbl_interest_rate.Size = New System.Drawing.Size(155, 16)
        Me.lbl_interest_rate.TabIndex = 359
        Me.lbl_interest_rate.Text = "อัตราดอกเบี้ย (% ต่อเดือน) :"
        '
        'txt_contract_remark
        '
        Me.txt_contract_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_contract_remark.Location = New System.Drawing.Point(121, 54)
        Me.txt_contract_remark.Name = "txt_contract_remark"
        Me.txt_contract_remark.Size = New System.Drawing.Size(758, 26)
        Me.txt_contract_remark.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(52, 59)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl4.TabIndex = 357
        Me.LabelControl4.Text = "หมายเหตุ :"
        '
        'txt_creditor_phone
        '
        Me.txt_creditor_phone.BackColor = System.Drawing.Color.White
        Me.txt_creditor_phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_phone.Location = New System.Drawing.Point(101, 177)
        Me.txt_creditor_phone.Name = "txt_creditor_phone"
        Me.txt_creditor_phone.ReadOnly = True
        Me.txt_creditor_phone.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_phone.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(39, 182)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl3.TabIndex = 355
        Me.LabelControl3.Text = "เบอร์โทร :"
        '
        'txt_contract_no
        '
        Me.txt_contract_no.Location = New System.Drawing.Point(118, 22)
        Me.txt_contract_no.Name = "txt_contract_no"
        Me.txt_contract_no.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_contract_no.Properties.Appearance.Options.UseFont = True
        Me.txt_contract_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_contract_no.Size = New System.Drawing.Size(182, 24)
        Me.txt_contract_no.TabIndex = 1
        '
        'btn_Confrim
        '
        Me.btn_Confrim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Confrim.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confrim.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confrim.Appearance.Options.UseFont = True
        Me.btn_Confrim.Appearance.Options.UseForeColor = True
        Me.btn_Confrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confrim.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.export_32x32
        Me.btn_Confrim.Location = New System.Drawing.Point(736, 504)
        Me.btn_Confrim.Name = "btn_Confrim"
        Me.btn_Confrim.Size = New System.Drawing.Size(157, 35)
        Me.btn_Confrim.TabIndex = 7
        Me.btn_Confrim.Text = "บันทึกข้อมูล"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(38, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl1.TabIndex = 350
        Me.LabelControl1.Text = "เลขที่สัญญา :"
        '
        'txt_creditor_add
        '
        Me.txt_creditor_add.BackColor = System.Drawing.Color.White
        Me.txt_creditor_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_add.Location = New System.Drawing.Point(101, 54)
        Me.txt_creditor_add.Multiline = True
        Me.txt_creditor_add.Name = "txt_creditor_add"
        Me.txt_creditor_add.ReadOnly = True
        Me.txt_creditor_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_creditor_add.Size = New System.Drawing.Size(591, 117)
        Me.txt_creditor_add.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(61, 59)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl11.TabIndex = 348
        Me.LabelControl11.Text = "ที่อยู่ :"
        '
        'txt_creditor_name_view
        '
        Me.txt_creditor_name_view.BackColor = System.Drawing.Color.White
        Me.txt_creditor_name_view.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_name_view.Location = New System.Drawing.Point(101, 22)
        Me.txt_creditor_name_view.Name = "txt_creditor_name_view"
        Me.txt_creditor_name_view.ReadOnly = True
        Me.txt_creditor_name_view.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_name_view.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(37, 27)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ชื่อเจ้าหนี้ :"
        '
        'DateTimePicker1_start
        '
        Me.DateTimePicker1_start.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_start.Location = New System.Drawing.Point(432, 20)
        Me.DateTimePicker1_start.Name = "DateTimePicker1_start"
        Me.DateTimePicker1_start.Size = New System.Drawing.Size(182, 26)
        Me.DateTimePicker1_start.TabIndex = 361
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(376, 27)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl6.TabIndex = 360
        Me.LabelControl6.Text = "วันที่เริ่ม :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 23)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(913, 584)
        Me.XtraTabControl1.TabIndex = 362
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Lbl_Book_ID)
        Me.XtraTabPage1.Controls.Add(Me.Combo_Book_Name)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.Controls.Add(Me.btn_Confrim)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(905, 551)
        Me.XtraTabPage1.Text = "1.ข้อมูลสัญญา"
        '
        'Lbl_Book_ID
        '
        Me.Lbl_Book_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_ID.Appearance.Options.UseFont = True
        Me.Lbl_Book_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Book_ID.Location = New System.Drawing.Point(121, 533)
        Me.Lbl_Book_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_Book_ID.Name = "Lbl_Book_ID"
        Me.Lbl_Book_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_Book_ID.TabIndex = 372
        Me.Lbl_Book_ID.Text = "-"
        '
        'Combo_Book_Name
        '
        Me.Combo_Book_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Book_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Book_Name.FormattingEnabled = True
        Me.Combo_Book_Name.Location = New System.Drawing.Point(121, 504)
        Me.Combo_Book_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Combo_Book_Name.Name = "Combo_Book_Name"
        Me.Combo_Book_Name.Size = New System.Drawing.Size(308, 26)
        Me.Combo_Book_Name.TabIndex = 371
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(19, 509)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl20.TabIndex = 370
        Me.LabelControl20.Text = "รับเข้าสมุดบัญชี :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Txt_Monthly)
        Me.GroupBox3.Controls.Add(Me.LabelControl16)
        Me.GroupBox3.Controls.Add(Me.Combo_Countvalue)
        Me.GroupBox3.Controls.Add(Me.lbl_TermCount)
        Me.GroupBox3.Controls.Add(Me.Txt_Total_Amount)
        Me.GroupBox3.Controls.Add(Me.LabelControl13)
        Me.GroupBox3.Controls.Add(Me.Txt_Interest_Amount)
        Me.GroupBox3.Controls.Add(Me.lbl_Interest_Amount)
        Me.GroupBox3.Controls.Add(Me.Combo_interest_rate)
        Me.GroupBox3.Controls.Add(Me.Txt_Loan_Amount)
        Me.GroupBox3.Controls.Add(Me.LabelControl9)
        Me.GroupBox3.Controls.Add(Me.lbl_interest_rate)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 230)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(890, 166)
        Me.GroupBox3.TabIndex = 369
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2. เงินกู้และดอกเบี้ย"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Combo_LoanMode)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(467, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox6.TabIndex = 375
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "รูปแบบคำนวน"
        '
        'Combo_LoanMode
        '
        Me.Combo_LoanMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_LoanMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_LoanMode.BackColor = System.Drawing.Color.White
        Me.Combo_LoanMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_LoanMode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_LoanMode.ForeColor = System.Drawing.Color.Black
        Me.Combo_LoanMode.FormattingEnabled = True
        Me.Combo_LoanMode.Location = New System.Drawing.Point(14, 21)
        Me.Combo_LoanMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_LoanMode.Name = "Combo_LoanMode"
        Me.Combo_LoanMode.Size = New System.Drawing.Size(104, 24)
        Me.Combo_LoanMode.TabIndex = 373
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Radio_Reducing)
        Me.GroupBox5.Controls.Add(Me.Radio_Flat)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(118, 18)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(334, 54)
        Me.GroupBox5.TabIndex = 374
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ประเภทดอกเบี้ย"
        '
        'Radio_Reducing
        '
        Me.Radio_Reducing.AutoSize = True
        Me.Radio_Reducing.ForeColor = System.Drawing.Color.Black
        Me.Radio_Reducing.Location = New System.Drawing.Point(145, 23)
        Me.Radio_Reducing.Name = "Radio_Reducing"
        Me.Radio_Reducing.Size = New System.Drawing.Size(142, 20)
        Me.Radio_Reducing.TabIndex = 371
        Me.Radio_Reducing.Text = "ดอกเบี้ยลดต้นลดดอก"
        Me.Radio_Reducing.UseVisualStyleBackColor = True
        '
        'Radio_Flat
        '
        Me.Radio_Flat.AutoSize = True
        Me.Radio_Flat.Checked = True
        Me.Radio_Flat.ForeColor = System.Drawing.Color.Black
        Me.Radio_Flat.Location = New System.Drawing.Point(19, 23)
        Me.Radio_Flat.Name = "Radio_Flat"
        Me.Radio_Flat.Size = New System.Drawing.Size(93, 20)
        Me.Radio_Flat.TabIndex = 370
        Me.Radio_Flat.TabStop = True
        Me.Radio_Flat.Text = "ดอกเบี้ยคงที่"
        Me.Radio_Flat.UseVisualStyleBackColor = True
        '
        'Txt_Monthly
        '
        Me.Txt_Monthly.BackColor = System.Drawing.Color.White
        Me.Txt_Monthly.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Monthly.ForeColor = System.Drawing.Color.Black
        Me.Txt_Monthly.Location = New System.Drawing.Point(733, 127)
        Me.Txt_Monthly.Name = "Txt_Monthly"
        Me.Txt_Monthly.ReadOnly = True
        Me.Txt_Monthly.Size = New System.Drawing.Size(143, 26)
        Me.Txt_Monthly.TabIndex = 373
        Me.Txt_Monthly.Text = "0.00"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(610, 132)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl16.TabIndex = 372
        Me.LabelControl16.Text = "ผ่อนชำระ (ต่อเดือน) :"
        '
        'Combo_Countvalue
        '
        Me.Combo_Countvalue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Countvalue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Countvalue.BackColor = System.Drawing.Color.White
        Me.Combo_Countvalue.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Countvalue.ForeColor = System.Drawing.Color.Black
        Me.Combo_Countvalue.FormattingEnabled = True
        Me.Combo_Countvalue.Location = New System.Drawing.Point(481, 127)
        Me.Combo_Countvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Countvalue.Name = "Combo_Countvalue"
        Me.Combo_Countvalue.Size = New System.Drawing.Size(104, 26)
        Me.Combo_Countvalue.TabIndex = 368
        Me.Combo_Countvalue.Text = "1"
        '
        'lbl_TermCount
        '
        Me.lbl_TermCount.Location = New System.Drawing.Point(369, 132)
        Me.lbl_TermCount.Name = "lbl_TermCount"
        Me.lbl_TermCount.Size = New System.Drawing.Size(101, 16)
        Me.lbl_TermCount.TabIndex = 367
        Me.lbl_TermCount.Text = "   ระยะเวลากู้ (ปี) :"
        '
        'Txt_Total_Amount
        '
        Me.Txt_Total_Amount.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Amount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Amount.Location = New System.Drawing.Point(118, 127)
        Me.Txt_Total_Amount.Name = "Txt_Total_Amount"
        Me.Txt_Total_Amount.ReadOnly = True
        Me.Txt_Total_Amount.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Amount.TabIndex = 366
        Me.Txt_Total_Amount.Text = "0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(21, 132)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl13.TabIndex = 365
        Me.LabelControl13.Text = "เงินกู้+ดอกเบี้ย :"
        '
        'Txt_Interest_Amount
        '
        Me.Txt_Interest_Amount.BackColor = System.Drawing.Color.White
        Me.Txt_Interest_Amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Interest_Amount.ForeColor = System.Drawing.Color.Black
        Me.Txt_Interest_Amount.Location = New System.Drawing.Point(733, 91)
        Me.Txt_Interest_Amount.Name = "Txt_Interest_Amount"
        Me.Txt_Interest_Amount.ReadOnly = True
        Me.Txt_Interest_Amount.Size = New System.Drawing.Size(143, 26)
        Me.Txt_Interest_Amount.TabIndex = 364
        Me.Txt_Interest_Amount.Text = "0.00"
        '
        'lbl_Interest_Amount
        '
        Me.lbl_Interest_Amount.Location = New System.Drawing.Point(635, 96)
        Me.lbl_Interest_Amount.Name = "lbl_Interest_Amount"
        Me.lbl_Interest_Amount.Size = New System.Drawing.Size(92, 16)
        Me.lbl_Interest_Amount.TabIndex = 363
        Me.lbl_Interest_Amount.Text = "ดอกเบี้ยทั้งหมด :"
        '
        'Combo_interest_rate
        '
        Me.Combo_interest_rate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_interest_rate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_interest_rate.BackColor = System.Drawing.Color.White
        Me.Combo_interest_rate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_interest_rate.ForeColor = System.Drawing.Color.Black
        Me.Combo_interest_rate.FormattingEnabled = True
        Me.Combo_interest_rate.Location = New System.Drawing.Point(481, 91)
        Me.Combo_interest_rate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_interest_rate.Name = "Combo_interest_rate"
        Me.Combo_interest_rate.Size = New System.Drawing.Size(104, 26)
        Me.Combo_interest_rate.TabIndex = 362
        Me.Combo_interest_rate.Text = "0.00"
        '
        'Txt_Loan_Amount
        '
        Me.Txt_Loan_Amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Loan_Amount.ForeColor = System.Drawing.Color.Black
        Me.Txt_Loan_Amount.Location = New System.Drawing.Point(118, 91)
        Me.Txt_Loan_Amount.Name = "Txt_Loan_Amount"
        Me.Txt_Loan_Amount.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Loan_Amount.TabIndex = 361
        Me.Txt_Loan_Amount.Text = "0.00"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(38, 96)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl9.TabIndex = 360
        Me.LabelControl9.Text = "จำนวนเงินกู้ :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_referen_no)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.txt_contract_remark)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 402)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(893, 96)
        Me.GroupBox2.TabIndex = 368
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "3. ข้อมูลอื่นๆ"
        '
        'txt_referen_no
        '
        Me.txt_referen_no.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_referen_no.Location = New System.Drawing.Point(121, 22)
        Me.txt_referen_no.Name = "txt_referen_no"
        Me.txt_referen_no.Size = New System.Drawing.Size(182, 26)
        Me.txt_referen_no.TabIndex = 5
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(39, 27)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl10.TabIndex = 4
        Me.LabelControl10.Text = "เลขที่อ้างอิง :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2_end)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txt_type_name)
        Me.GroupBox1.Controls.Add(Me.txt_type_code)
        Me.GroupBox1.Controls.Add(Me.LabelControl19)
        Me.GroupBox1.Controls.Add(Me.LabelControl15)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.txt_creditor_code)
        Me.GroupBox1.Controls.Add(Me.txt_creditor_name)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1_start)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txt_contract_no)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(890, 221)
        Me.GroupBox1.TabIndex = 367
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลหัวบิล"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txt_collateral)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(118, 114)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(758, 101)
        Me.GroupBox7.TabIndex = 373
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "หลักทรัพย์ค้ำประกัน"
        '
        'txt_collateral
        '
        Me.txt_collateral.BackColor = System.Drawing.Color.White
        Me.txt_collateral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_collateral.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_collateral.Location = New System.Drawing.Point(3, 19)
        Me.txt_collateral.Multiline = True
        Me.txt_collateral.Name = "txt_collateral"
        Me.txt_collateral.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_collateral.Size = New System.Drawing.Size(752, 79)
        Me.txt_collateral.TabIndex = 4
        '
        'DateTimePicker2_end
        '
        Me.DateTimePicker2_end.Enabled = False
        Me.DateTimePicker2_end.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_end.Location = New System.Drawing.Point(708, 19)
        Me.DateTimePicker2_end.Name = "DateTimePicker2_end"
        Me.DateTimePicker2_end.Size = New System.Drawing.Size(168, 26)
        Me.DateTimePicker2_end.TabIndex = 372
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(638, 26)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl5.TabIndex = 371
        Me.LabelControl5.Text = "วันที่สิ้นสุด :"
        '
        'txt_type_name
        '
        Me.txt_type_name.BackColor = System.Drawing.Color.White
        Me.txt_type_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_type_name.Location = New System.Drawing.Point(432, 84)
        Me.txt_type_name.Name = "txt_type_name"
        Me.txt_type_name.ReadOnly = True
        Me.txt_type_name.Size = New System.Drawing.Size(444, 26)
        Me.txt_type_name.TabIndex = 369
        '
        'txt_type_code
        '
        Me.txt_type_code.Location = New System.Drawing.Point(118, 84)
        Me.txt_type_code.Name = "txt_type_code"
        Me.txt_type_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_type_code.Properties.Appearance.Options.UseFont = True
        Me.txt_type_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_type_code.Size = New System.Drawing.Size(182, 24)
        Me.txt_type_code.TabIndex = 367
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(348, 89)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl19.TabIndex = 370
        Me.LabelControl19.Text = "ประเภทการกู้ :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(22, 89)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl15.TabIndex = 368
        Me.LabelControl15.Text = "อัษรย่อประเภท :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(368, 57)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl8.TabIndex = 366
        Me.LabelControl8.Text = "ชื่อเจ้าหนี้ :"
        '
        'txt_creditor_code
        '
        Me.txt_creditor_code.Location = New System.Drawing.Point(118, 52)
        Me.txt_creditor_code.Name = "txt_creditor_code"
        Me.txt_creditor_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_code.Properties.Appearance.Options.UseFont = True
        Me.txt_creditor_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_creditor_code.Size = New System.Drawing.Size(182, 24)
        Me.txt_creditor_code.TabIndex = 363
        '
        'txt_creditor_name
        '
        Me.txt_creditor_name.BackColor = System.Drawing.Color.White
        Me.txt_creditor_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_name.Location = New System.Drawing.Point(432, 52)
        Me.txt_creditor_name.Name = "txt_creditor_name"
        Me.txt_creditor_name.ReadOnly = True
        Me.txt_creditor_name.Size = New System.Drawing.Size(444, 26)
        Me.txt_creditor_name.TabIndex = 365
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(48, 57)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl7.TabIndex = 364
        Me.LabelControl7.Text = "รหัสเจ้าหนี้ :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(905, 551)
        Me.XtraTabPage2.Text = "2.ข้อมูลเจ้าหนี้"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txt_creditor_phone)
        Me.GroupBox4.Controls.Add(Me.txt_creditor_name_view)
        Me.GroupBox4.Controls.Add(Me.LabelControl2)
        Me.GroupBox4.Controls.Add(Me.txt_creditor_remark)
        Me.GroupBox4.Controls.Add(Me.LabelControl3)
        Me.GroupBox4.Controls.Add(Me.LabelControl11)
        Me.GroupBox4.Controls.Add(Me.LabelControl18)
        Me.GroupBox4.Controls.Add(Me.txt_creditor_add)
        Me.GroupBox4.Controls.Add(Me.txt_creditor_interest_rate)
        Me.GroupBox4.Controls.Add(Me.LabelControl17)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(727, 319)
        Me.GroupBox4.TabIndex = 360
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ข้อมูลเจ้าหนี้"
        '
        'txt_creditor_remark
        '
        Me.txt_creditor_remark.BackColor = System.Drawing.Color.White
        Me.txt_creditor_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_remark.Location = New System.Drawing.Point(101, 241)
        Me.txt_creditor_remark.Name = "txt_creditor_remark"
        Me.txt_creditor_remark.ReadOnly = True
        Me.txt_creditor_remark.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_remark.TabIndex = 358
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(44, 246)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl18.TabIndex = 359
        Me.LabelControl18.Text = "หมายเตุ :"
        '
        'txt_creditor_interest_rate
        '
        Me.txt_creditor_interest_rate.BackColor = System.Drawing.Color.White
        Me.txt_creditor_interest_rate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_interest_rate.Location = New System.Drawing.Point(101, 209)
        Me.txt_creditor_interest_rate.Name = "txt_creditor_interest_rate"
        Me.txt_creditor_interest_rate.ReadOnly = True
        Me.txt_creditor_interest_rate.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_interest_rate.TabIndex = 356
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(14, 214)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl17.TabIndex = 357
        Me.LabelControl17.Text = "อัตราดอกเบี้ย :"
        '
        'frm_Loan_create
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 607)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Loan_create"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ใบสัญญาเงินกู้"
        CType(Me.txt_contract_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.txt_type_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_creditor_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents lbl_interest_rate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_contract_remark As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_phone As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_contract_no As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btn_Confrim As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_add As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_name_view As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1_start As DateTimePicker
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txt_creditor_name As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Loan_Amount As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_referen_no As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_interest_rate As ComboBox
    Friend WithEvents Txt_Interest_Amount As TextBox
    Friend WithEvents lbl_Interest_Amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Amount As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Countvalue As ComboBox
    Friend WithEvents lbl_TermCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Radio_Reducing As RadioButton
    Friend WithEvents Radio_Flat As RadioButton
    Friend WithEvents Txt_Monthly As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_interest_rate As TextBox
    Friend WithEvents txt_creditor_remark As TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents txt_type_name As TextBox
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_type_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Book_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Book_Name As ComboBox
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Combo_LoanMode As ComboBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents DateTimePicker2_end As DateTimePicker
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents txt_collateral As TextBox
End Class
