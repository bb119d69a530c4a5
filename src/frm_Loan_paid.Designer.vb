<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Loan_paid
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txt_balance_amount_net = New System.Windows.Forms.TextBox()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_contract_no = New DevExpress.XtraEditors.ButtonEdit()
        Me.Lbl_Book_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Book_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txt_pay_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Combo_method = New System.Windows.Forms.ComboBox()
        Me.txt_payment_amount = New System.Windows.Forms.TextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txt_payment_no = New DevExpress.XtraEditors.ButtonEdit()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Confrim = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Combo_LoanMode = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Radio_Reducing = New System.Windows.Forms.RadioButton()
        Me.Radio_Flat = New System.Windows.Forms.RadioButton()
        Me.Txt_Monthly = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Countvalue = New System.Windows.Forms.ComboBox()
        Me.lbl_TermCount = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Amount = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Interest_Amount = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_interest_rate = New System.Windows.Forms.ComboBox()
        Me.Txt_Loan_Amount = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_interest_rate = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2_end = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_type_name = New System.Windows.Forms.TextBox()
        Me.txt_type_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_creditor_name = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1_start = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_contract_no_view = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_referen_no = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_contract_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txt_creditor_phone = New System.Windows.Forms.TextBox()
        Me.txt_creditor_name_view = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_add = New System.Windows.Forms.TextBox()
        Me.txt_creditor_interest_rate = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.txt_contract_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.txt_payment_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_type_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_creditor_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_contract_no_view.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.Green
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(867, 23)
        Me.Lbl_Title.TabIndex = 59
        Me.Lbl_Title.Text = "บันทึกการชำระเงินกู้"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 23)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(867, 444)
        Me.XtraTabControl1.TabIndex = 363
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupBox8)
        Me.XtraTabPage1.Controls.Add(Me.Lbl_Book_ID)
        Me.XtraTabPage1.Controls.Add(Me.Combo_Book_Name)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox7)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox6)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox5)
        Me.XtraTabPage1.Controls.Add(Me.btn_Confrim)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(859, 411)
        Me.XtraTabPage1.Text = "1.ชำระเงินกู้"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txt_balance_amount_net)
        Me.GroupBox8.Controls.Add(Me.LabelControl27)
        Me.GroupBox8.Controls.Add(Me.LabelControl26)
        Me.GroupBox8.Controls.Add(Me.txt_contract_no)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(841, 65)
        Me.GroupBox8.TabIndex = 376
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "1.ชำระให้กับบิลสัญญา"
        '
        'txt_balance_amount_net
        '
        Me.txt_balance_amount_net.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txt_balance_amount_net.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_balance_amount_net.ForeColor = System.Drawing.Color.Black
        Me.txt_balance_amount_net.Location = New System.Drawing.Point(490, 22)
        Me.txt_balance_amount_net.Name = "txt_balance_amount_net"
        Me.txt_balance_amount_net.ReadOnly = True
        Me.txt_balance_amount_net.Size = New System.Drawing.Size(182, 26)
        Me.txt_balance_amount_net.TabIndex = 377
        Me.txt_balance_amount_net.Text = "0.00"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(387, 27)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl27.TabIndex = 376
        Me.LabelControl27.Text = "ยอดคงค้างล่าสุด :"
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(68, 25)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl26.TabIndex = 352
        Me.LabelControl26.Text = "เลือกเลขที่สัญญา :"
        '
        'txt_contract_no
        '
        Me.txt_contract_no.Location = New System.Drawing.Point(176, 22)
        Me.txt_contract_no.Name = "txt_contract_no"
        Me.txt_contract_no.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_contract_no.Properties.Appearance.Options.UseFont = True
        Me.txt_contract_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_contract_no.Size = New System.Drawing.Size(182, 24)
        Me.txt_contract_no.TabIndex = 351
        '
        'Lbl_Book_ID
        '
        Me.Lbl_Book_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_ID.Appearance.Options.UseFont = True
        Me.Lbl_Book_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Book_ID.Location = New System.Drawing.Point(184, 375)
        Me.Lbl_Book_ID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_Book_ID.Name = "Lbl_Book_ID"
        Me.Lbl_Book_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_Book_ID.TabIndex = 375
        Me.Lbl_Book_ID.Text = "-"
        '
        'Combo_Book_Name
        '
        Me.Combo_Book_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Book_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Book_Name.FormattingEnabled = True
        Me.Combo_Book_Name.Location = New System.Drawing.Point(184, 346)
        Me.Combo_Book_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Combo_Book_Name.Name = "Combo_Book_Name"
        Me.Combo_Book_Name.Size = New System.Drawing.Size(308, 26)
        Me.Combo_Book_Name.TabIndex = 374
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(70, 351)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl25.TabIndex = 373
        Me.LabelControl25.Text = "ชำระด้วยสมุดบัญชี :"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txt_pay_remark)
        Me.GroupBox7.Controls.Add(Me.LabelControl24)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 259)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(839, 81)
        Me.GroupBox7.TabIndex = 368
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "4.หมายเหตุการชำระ"
        '
        'txt_pay_remark
        '
        Me.txt_pay_remark.BackColor = System.Drawing.Color.White
        Me.txt_pay_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pay_remark.Location = New System.Drawing.Point(176, 31)
        Me.txt_pay_remark.Name = "txt_pay_remark"
        Me.txt_pay_remark.Size = New System.Drawing.Size(644, 26)
        Me.txt_pay_remark.TabIndex = 378
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(111, 36)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl24.TabIndex = 379
        Me.LabelControl24.Text = "หมายเหตุ :"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Combo_method)
        Me.GroupBox6.Controls.Add(Me.txt_payment_amount)
        Me.GroupBox6.Controls.Add(Me.LabelControl23)
        Me.GroupBox6.Controls.Add(Me.LabelControl22)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(839, 81)
        Me.GroupBox6.TabIndex = 367
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "3.ยอดที่ชำระ"
        '
        'Combo_method
        '
        Me.Combo_method.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_method.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_method.BackColor = System.Drawing.Color.White
        Me.Combo_method.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_method.ForeColor = System.Drawing.Color.Black
        Me.Combo_method.FormattingEnabled = True
        Me.Combo_method.Location = New System.Drawing.Point(176, 22)
        Me.Combo_method.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_method.Name = "Combo_method"
        Me.Combo_method.Size = New System.Drawing.Size(182, 26)
        Me.Combo_method.TabIndex = 377
        '
        'txt_payment_amount
        '
        Me.txt_payment_amount.BackColor = System.Drawing.Color.White
        Me.txt_payment_amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_payment_amount.ForeColor = System.Drawing.Color.Black
        Me.txt_payment_amount.Location = New System.Drawing.Point(490, 22)
        Me.txt_payment_amount.Name = "txt_payment_amount"
        Me.txt_payment_amount.Size = New System.Drawing.Size(182, 26)
        Me.txt_payment_amount.TabIndex = 375
        Me.txt_payment_amount.Text = "0.00"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(72, 27)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl23.TabIndex = 376
        Me.LabelControl23.Text = "ช่องทางการชำระ :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(416, 27)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl22.TabIndex = 374
        Me.LabelControl22.Text = "ยอดที่ชำระ :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txt_payment_no)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox5.Controls.Add(Me.LabelControl21)
        Me.GroupBox5.Controls.Add(Me.LabelControl20)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 83)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(841, 71)
        Me.GroupBox5.TabIndex = 366
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "2.หัวบิลชำระ"
        '
        'txt_payment_no
        '
        Me.txt_payment_no.Location = New System.Drawing.Point(176, 25)
        Me.txt_payment_no.Name = "txt_payment_no"
        Me.txt_payment_no.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_payment_no.Properties.Appearance.Options.UseFont = True
        Me.txt_payment_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_payment_no.Size = New System.Drawing.Size(182, 24)
        Me.txt_payment_no.TabIndex = 362
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(490, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(182, 26)
        Me.DateTimePicker1.TabIndex = 365
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(106, 27)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl21.TabIndex = 363
        Me.LabelControl21.Text = "เลขที่ชำระ :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(426, 27)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl20.TabIndex = 364
        Me.LabelControl20.Text = "วันที่ชำระ :"
        '
        'btn_Confrim
        '
        Me.btn_Confrim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Confrim.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confrim.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confrim.Appearance.Options.UseFont = True
        Me.btn_Confrim.Appearance.Options.UseForeColor = True
        Me.btn_Confrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confrim.ImageOptions.Image = My.Resources.Resources.export_32x32
        Me.btn_Confrim.Location = New System.Drawing.Point(673, 346)
        Me.btn_Confrim.Name = "btn_Confrim"
        Me.btn_Confrim.Size = New System.Drawing.Size(157, 35)
        Me.btn_Confrim.TabIndex = 7
        Me.btn_Confrim.Text = "บันทึกข้อมูล"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(859, 411)
        Me.XtraTabPage2.Text = "2.ข้อมูลสัญญา"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox9)
        Me.GroupBox3.Controls.Add(Me.GroupBox10)
        Me.GroupBox3.Controls.Add(Me.Txt_Monthly)
        Me.GroupBox3.Controls.Add(Me.LabelControl16)
        Me.GroupBox3.Controls.Add(Me.Combo_Countvalue)
        Me.GroupBox3.Controls.Add(Me.lbl_TermCount)
        Me.GroupBox3.Controls.Add(Me.Txt_Total_Amount)
        Me.GroupBox3.Controls.Add(Me.LabelControl13)
        Me.GroupBox3.Controls.Add(Me.Txt_Interest_Amount)
        Me.GroupBox3.Controls.Add(Me.LabelControl12)
        Me.GroupBox3.Controls.Add(Me.Combo_interest_rate)
        Me.GroupBox3.Controls.Add(Me.Txt_Loan_Amount)
        Me.GroupBox3.Controls.Add(Me.LabelControl9)
        Me.GroupBox3.Controls.Add(Me.lbl_interest_rate)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 131)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(843, 167)
        Me.GroupBox3.TabIndex = 369
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2. เงินกู้และดอกเบี้ย"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Combo_LoanMode)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(459, 22)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox9.TabIndex = 377
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "รูปแบบคำนวน"
        '
        'Combo_LoanMode
        '
        Me.Combo_LoanMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_LoanMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_LoanMode.BackColor = System.Drawing.Color.White
        Me.Combo_LoanMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_LoanMode.Enabled = False
        Me.Combo_LoanMode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_LoanMode.ForeColor = System.Drawing.Color.Black
        Me.Combo_LoanMode.FormattingEnabled = True
        Me.Combo_LoanMode.Location = New System.Drawing.Point(14, 21)
        Me.Combo_LoanMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_LoanMode.Name = "Combo_LoanMode"
        Me.Combo_LoanMode.Size = New System.Drawing.Size(104, 24)
        Me.Combo_LoanMode.TabIndex = 373
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Radio_Reducing)
        Me.GroupBox10.Controls.Add(Me.Radio_Flat)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(118, 22)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(334, 54)
        Me.GroupBox10.TabIndex = 376
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "ประเภทดอกเบี้ย"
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
        Me.Txt_Monthly.Location = New System.Drawing.Point(694, 124)
        Me.Txt_Monthly.Name = "Txt_Monthly"
        Me.Txt_Monthly.ReadOnly = True
        Me.Txt_Monthly.Size = New System.Drawing.Size(143, 26)
        Me.Txt_Monthly.TabIndex = 373
        Me.Txt_Monthly.Text = "0.00"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(609, 129)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl16.TabIndex = 372
        Me.LabelControl16.Text = "ชำระต่อเดือน :"
        '
        'Combo_Countvalue
        '
        Me.Combo_Countvalue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Countvalue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Countvalue.BackColor = System.Drawing.Color.White
        Me.Combo_Countvalue.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Countvalue.ForeColor = System.Drawing.Color.Black
        Me.Combo_Countvalue.FormattingEnabled = True
        Me.Combo_Countvalue.Location = New System.Drawing.Point(473, 124)
        Me.Combo_Countvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Countvalue.Name = "Combo_Countvalue"
        Me.Combo_Countvalue.Size = New System.Drawing.Size(103, 26)
        Me.Combo_Countvalue.TabIndex = 368
        Me.Combo_Countvalue.Text = "1"
        '
        'lbl_TermCount
        '
        Me.lbl_TermCount.Location = New System.Drawing.Point(369, 129)
        Me.lbl_TermCount.Name = "lbl_TermCount"
        Me.lbl_TermCount.Size = New System.Drawing.Size(89, 16)
        Me.lbl_TermCount.TabIndex = 367
        Me.lbl_TermCount.Text = "ระยะเวลา ( ปี ) :"
        '
        'Txt_Total_Amount
        '
        Me.Txt_Total_Amount.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Amount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Amount.Location = New System.Drawing.Point(118, 124)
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
        Me.LabelControl13.Location = New System.Drawing.Point(21, 129)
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
        Me.Txt_Interest_Amount.Location = New System.Drawing.Point(694, 90)
        Me.Txt_Interest_Amount.Name = "Txt_Interest_Amount"
        Me.Txt_Interest_Amount.ReadOnly = True
        Me.Txt_Interest_Amount.Size = New System.Drawing.Size(143, 26)
        Me.Txt_Interest_Amount.TabIndex = 364
        Me.Txt_Interest_Amount.Text = "0.00"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(635, 95)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl12.TabIndex = 363
        Me.LabelControl12.Text = "ดอกเบี้ย :"
        '
        'Combo_interest_rate
        '
        Me.Combo_interest_rate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_interest_rate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_interest_rate.BackColor = System.Drawing.Color.White
        Me.Combo_interest_rate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_interest_rate.ForeColor = System.Drawing.Color.Black
        Me.Combo_interest_rate.FormattingEnabled = True
        Me.Combo_interest_rate.Location = New System.Drawing.Point(473, 90)
        Me.Combo_interest_rate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_interest_rate.Name = "Combo_interest_rate"
        Me.Combo_interest_rate.Size = New System.Drawing.Size(103, 26)
        Me.Combo_interest_rate.TabIndex = 362
        Me.Combo_interest_rate.Text = "0.00"
        '
        'Txt_Loan_Amount
        '
        Me.Txt_Loan_Amount.BackColor = System.Drawing.Color.White
        Me.Txt_Loan_Amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Loan_Amount.ForeColor = System.Drawing.Color.Black
        Me.Txt_Loan_Amount.Location = New System.Drawing.Point(118, 90)
        Me.Txt_Loan_Amount.Name = "Txt_Loan_Amount"
        Me.Txt_Loan_Amount.ReadOnly = True
        Me.Txt_Loan_Amount.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Loan_Amount.TabIndex = 361
        Me.Txt_Loan_Amount.Text = "0.00"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(38, 95)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl9.TabIndex = 360
        Me.LabelControl9.Text = "จำนวนเงินกู้ :"
        '
        'lbl_interest_rate
        '
        Me.lbl_interest_rate.Location = New System.Drawing.Point(364, 95)
        Me.lbl_interest_rate.Name = "lbl_interest_rate"
        Me.lbl_interest_rate.Size = New System.Drawing.Size(94, 16)
        Me.lbl_interest_rate.TabIndex = 359
        Me.lbl_interest_rate.Text = "อัตราดอกเบี้ย/ปี :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2_end)
        Me.GroupBox1.Controls.Add(Me.LabelControl28)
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
        Me.GroupBox1.Controls.Add(Me.txt_contract_no_view)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(843, 118)
        Me.GroupBox1.TabIndex = 367
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลหัวบิล"
        '
        'DateTimePicker2_end
        '
        Me.DateTimePicker2_end.Enabled = False
        Me.DateTimePicker2_end.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_end.Location = New System.Drawing.Point(665, 20)
        Me.DateTimePicker2_end.Name = "DateTimePicker2_end"
        Me.DateTimePicker2_end.Size = New System.Drawing.Size(172, 26)
        Me.DateTimePicker2_end.TabIndex = 374
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(595, 27)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl28.TabIndex = 373
        Me.LabelControl28.Text = "วันที่สิ้นสุด :"
        '
        'txt_type_name
        '
        Me.txt_type_name.BackColor = System.Drawing.Color.White
        Me.txt_type_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_type_name.Location = New System.Drawing.Point(403, 85)
        Me.txt_type_name.Name = "txt_type_name"
        Me.txt_type_name.ReadOnly = True
        Me.txt_type_name.Size = New System.Drawing.Size(434, 26)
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
        Me.LabelControl19.Location = New System.Drawing.Point(319, 90)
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
        Me.LabelControl8.Location = New System.Drawing.Point(339, 58)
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
        Me.txt_creditor_name.Location = New System.Drawing.Point(403, 53)
        Me.txt_creditor_name.Name = "txt_creditor_name"
        Me.txt_creditor_name.ReadOnly = True
        Me.txt_creditor_name.Size = New System.Drawing.Size(434, 26)
        Me.txt_creditor_name.TabIndex = 365
        '
        'DateTimePicker1_start
        '
        Me.DateTimePicker1_start.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_start.Location = New System.Drawing.Point(403, 20)
        Me.DateTimePicker1_start.Name = "DateTimePicker1_start"
        Me.DateTimePicker1_start.Size = New System.Drawing.Size(182, 26)
        Me.DateTimePicker1_start.TabIndex = 361
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(347, 22)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl6.TabIndex = 360
        Me.LabelControl6.Text = "วันที่เริ่ม :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(48, 57)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl7.TabIndex = 364
        Me.LabelControl7.Text = "รหัสเจ้าหนี้ :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(38, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl1.TabIndex = 350
        Me.LabelControl1.Text = "เลขที่สัญญา :"
        '
        'txt_contract_no_view
        '
        Me.txt_contract_no_view.Location = New System.Drawing.Point(118, 22)
        Me.txt_contract_no_view.Name = "txt_contract_no_view"
        Me.txt_contract_no_view.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_contract_no_view.Properties.Appearance.Options.UseFont = True
        Me.txt_contract_no_view.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_contract_no_view.Size = New System.Drawing.Size(182, 24)
        Me.txt_contract_no_view.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_referen_no)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.txt_contract_remark)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 304)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(846, 96)
        Me.GroupBox2.TabIndex = 368
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "3. ข้อมูลอื่นๆ"
        '
        'txt_referen_no
        '
        Me.txt_referen_no.BackColor = System.Drawing.Color.White
        Me.txt_referen_no.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_referen_no.Location = New System.Drawing.Point(121, 22)
        Me.txt_referen_no.Name = "txt_referen_no"
        Me.txt_referen_no.ReadOnly = True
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
        'txt_contract_remark
        '
        Me.txt_contract_remark.BackColor = System.Drawing.Color.White
        Me.txt_contract_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_contract_remark.Location = New System.Drawing.Point(121, 54)
        Me.txt_contract_remark.Name = "txt_contract_remark"
        Me.txt_contract_remark.ReadOnly = True
        Me.txt_contract_remark.Size = New System.Drawing.Size(719, 26)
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
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(859, 411)
        Me.XtraTabPage3.Text = "3.ข้อมูลเจ้าหนี้"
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
        Me.GroupBox4.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(727, 319)
        Me.GroupBox4.TabIndex = 360
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ข้อมูลเจ้าหนี้"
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
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(39, 182)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl3.TabIndex = 355
        Me.LabelControl3.Text = "เบอร์โทร :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(61, 59)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl11.TabIndex = 348
        Me.LabelControl11.Text = "ที่อยู่ :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(44, 246)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl18.TabIndex = 359
        Me.LabelControl18.Text = "หมายเตุ :"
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
        'frm_Loan_paid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 467)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Loan_paid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ชำระเงินกู้"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.txt_contract_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.txt_payment_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_type_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_creditor_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_contract_no_view.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Txt_Monthly As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Countvalue As ComboBox
    Friend WithEvents lbl_TermCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Amount As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Interest_Amount As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_interest_rate As ComboBox
    Friend WithEvents Txt_Loan_Amount As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_interest_rate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txt_referen_no As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_contract_remark As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txt_type_name As TextBox
    Friend WithEvents txt_type_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_creditor_name As TextBox
    Friend WithEvents DateTimePicker1_start As DateTimePicker
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_contract_no_view As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btn_Confrim As DevExpress.XtraEditors.CheckButton
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents txt_creditor_phone As TextBox
    Friend WithEvents txt_creditor_name_view As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_remark As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_add As TextBox
    Friend WithEvents txt_creditor_interest_rate As TextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents txt_payment_no As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_method As ComboBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_payment_amount As TextBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents txt_pay_remark As TextBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Lbl_Book_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Book_Name As ComboBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_contract_no As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_balance_amount_net As TextBox
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Combo_LoanMode As ComboBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Radio_Reducing As RadioButton
    Friend WithEvents Radio_Flat As RadioButton
    Friend WithEvents DateTimePicker2_end As DateTimePicker
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
End Class
