<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_cash_create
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cash_create))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txt_division_name = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_suppiler_name = New System.Windows.Forms.TextBox()
        Me.txt_suppiler_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_bill_Number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1_cash = New System.Windows.Forms.DateTimePicker()
        Me.Combo_create_by = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txt_supplier_phone = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_supplier_add = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_supplier_name_show = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_supplier_code_show = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1_insert_cash = New System.Windows.Forms.DataGridView()
        Me.Column11 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_total_after_withholding = New System.Windows.Forms.TextBox()
        Me.chk_withholding = New DevExpress.XtraEditors.CheckEdit()
        Me.txt_withholding_percent = New System.Windows.Forms.TextBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_withholding_amount = New System.Windows.Forms.TextBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chk_vatType_include = New DevExpress.XtraEditors.CheckEdit()
        Me.txt_vat_percent = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_total_price_Grand = New System.Windows.Forms.TextBox()
        Me.txt_vatAmount = New System.Windows.Forms.TextBox()
        Me.txt_total_priceNext = New System.Windows.Forms.TextBox()
        Me.txt_discountAmount = New System.Windows.Forms.TextBox()
        Me.txt_total_price = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txt_division_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_suppiler_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_bill_Number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DataGridView1_insert_cash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.chk_withholding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_vatType_include.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.Tomato
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1198, 22)
        Me.Lbl_Title.TabIndex = 61
        Me.Lbl_Title.Text = "สร้างใบชำระเงินสด"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 22)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1198, 102)
        Me.XtraTabControl1.TabIndex = 223
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.txt_division_name)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txt_suppiler_name)
        Me.XtraTabPage1.Controls.Add(Me.txt_suppiler_code)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.Txt_bill_Number)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.DateTimePicker1_cash)
        Me.XtraTabPage1.Controls.Add(Me.Combo_create_by)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1190, 69)
        Me.XtraTabPage1.Text = "1.ข้อมูลใบสั่งซื้อ"
        '
        'txt_division_name
        '
        Me.txt_division_name.EditValue = ""
        Me.txt_division_name.Location = New System.Drawing.Point(455, 37)
        Me.txt_division_name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_division_name.Name = "txt_division_name"
        Me.txt_division_name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_division_name.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_division_name.Properties.Appearance.Options.UseFont = True
        Me.txt_division_name.Properties.Appearance.Options.UseForeColor = True
        Me.txt_division_name.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_division_name.Size = New System.Drawing.Size(199, 24)
        Me.txt_division_name.TabIndex = 264
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(408, 42)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl1.TabIndex = 263
        Me.LabelControl1.Text = "แผนก :"
        '
        'txt_suppiler_name
        '
        Me.txt_suppiler_name.BackColor = System.Drawing.Color.White
        Me.txt_suppiler_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_suppiler_name.Location = New System.Drawing.Point(661, 8)
        Me.txt_suppiler_name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_suppiler_name.Name = "txt_suppiler_name"
        Me.txt_suppiler_name.ReadOnly = True
        Me.txt_suppiler_name.Size = New System.Drawing.Size(519, 26)
        Me.txt_suppiler_name.TabIndex = 262
        '
        'txt_suppiler_code
        '
        Me.txt_suppiler_code.EditValue = ""
        Me.txt_suppiler_code.Location = New System.Drawing.Point(455, 8)
        Me.txt_suppiler_code.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_suppiler_code.Name = "txt_suppiler_code"
        Me.txt_suppiler_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_suppiler_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_suppiler_code.Properties.Appearance.Options.UseFont = True
        Me.txt_suppiler_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_suppiler_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_suppiler_code.Size = New System.Drawing.Size(199, 24)
        Me.txt_suppiler_code.TabIndex = 261
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(367, 13)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl19.TabIndex = 260
        Me.LabelControl19.Text = "รหัสผู้จำหน่าย :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(22, 13)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl5.TabIndex = 234
        Me.LabelControl5.Text = "เลขที่ชำระ :"
        '
        'Txt_bill_Number
        '
        Me.Txt_bill_Number.EditValue = ""
        Me.Txt_bill_Number.Location = New System.Drawing.Point(91, 9)
        Me.Txt_bill_Number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_bill_Number.Name = "Txt_bill_Number"
        Me.Txt_bill_Number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_bill_Number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_bill_Number.Properties.Appearance.Options.UseFont = True
        Me.Txt_bill_Number.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_bill_Number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_bill_Number.Size = New System.Drawing.Size(240, 24)
        Me.Txt_bill_Number.TabIndex = 235
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(28, 41)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl8.TabIndex = 236
        Me.LabelControl8.Text = "วันที่ชำระ :"
        '
        'DateTimePicker1_cash
        '
        Me.DateTimePicker1_cash.CalendarFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_cash.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_cash.Location = New System.Drawing.Point(91, 37)
        Me.DateTimePicker1_cash.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1_cash.Name = "DateTimePicker1_cash"
        Me.DateTimePicker1_cash.Size = New System.Drawing.Size(240, 26)
        Me.DateTimePicker1_cash.TabIndex = 237
        '
        'Combo_create_by
        '
        Me.Combo_create_by.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_create_by.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_create_by.BackColor = System.Drawing.Color.White
        Me.Combo_create_by.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_create_by.ForeColor = System.Drawing.Color.Black
        Me.Combo_create_by.FormattingEnabled = True
        Me.Combo_create_by.Location = New System.Drawing.Point(941, 37)
        Me.Combo_create_by.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_create_by.Name = "Combo_create_by"
        Me.Combo_create_by.Size = New System.Drawing.Size(240, 26)
        Me.Combo_create_by.TabIndex = 238
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(884, 42)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl6.TabIndex = 239
        Me.LabelControl6.Text = "ผู้บันทึก :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.txt_supplier_phone)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage2.Controls.Add(Me.txt_supplier_add)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.txt_supplier_name_show)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage2.Controls.Add(Me.txt_supplier_code_show)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1430, 69)
        Me.XtraTabPage2.Text = "2.ข้อมูลผู้จำหน่าย"
        '
        'txt_supplier_phone
        '
        Me.txt_supplier_phone.BackColor = System.Drawing.Color.White
        Me.txt_supplier_phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_phone.Location = New System.Drawing.Point(91, 66)
        Me.txt_supplier_phone.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_supplier_phone.Name = "txt_supplier_phone"
        Me.txt_supplier_phone.ReadOnly = True
        Me.txt_supplier_phone.Size = New System.Drawing.Size(401, 26)
        Me.txt_supplier_phone.TabIndex = 268
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(29, 76)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl10.TabIndex = 267
        Me.LabelControl10.Text = "เบอร์โทร :"
        '
        'txt_supplier_add
        '
        Me.txt_supplier_add.BackColor = System.Drawing.Color.White
        Me.txt_supplier_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_add.Location = New System.Drawing.Point(617, 5)
        Me.txt_supplier_add.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_supplier_add.Multiline = True
        Me.txt_supplier_add.Name = "txt_supplier_add"
        Me.txt_supplier_add.ReadOnly = True
        Me.txt_supplier_add.Size = New System.Drawing.Size(564, 60)
        Me.txt_supplier_add.TabIndex = 266
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(526, 10)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl7.TabIndex = 265
        Me.LabelControl7.Text = "ที่อยูผู้จำหน่าย :"
        '
        'txt_supplier_name_show
        '
        Me.txt_supplier_name_show.BackColor = System.Drawing.Color.White
        Me.txt_supplier_name_show.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_name_show.Location = New System.Drawing.Point(91, 36)
        Me.txt_supplier_name_show.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_supplier_name_show.Name = "txt_supplier_name_show"
        Me.txt_supplier_name_show.ReadOnly = True
        Me.txt_supplier_name_show.Size = New System.Drawing.Size(401, 26)
        Me.txt_supplier_name_show.TabIndex = 264
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(10, 42)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl3.TabIndex = 263
        Me.LabelControl3.Text = "ชื้อผู้จำหน่าย :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(4, 11)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl4.TabIndex = 262
        Me.LabelControl4.Text = "รหัสผู้จำหน่าย :"
        '
        'txt_supplier_code_show
        '
        Me.txt_supplier_code_show.BackColor = System.Drawing.Color.White
        Me.txt_supplier_code_show.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_code_show.Location = New System.Drawing.Point(91, 6)
        Me.txt_supplier_code_show.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_supplier_code_show.Name = "txt_supplier_code_show"
        Me.txt_supplier_code_show.ReadOnly = True
        Me.txt_supplier_code_show.Size = New System.Drawing.Size(401, 26)
        Me.txt_supplier_code_show.TabIndex = 261
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.DataGridView1_insert_cash)
        Me.GroupControl2.Controls.Add(Me.PanelControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 124)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1198, 549)
        Me.GroupControl2.TabIndex = 224
        Me.GroupControl2.Text = "สินค้าจากใบสั่งซื้อ"
        '
        'DataGridView1_insert_cash
        '
        Me.DataGridView1_insert_cash.AllowUserToAddRows = False
        Me.DataGridView1_insert_cash.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1_insert_cash.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1_insert_cash.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_insert_cash.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1_insert_cash.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_insert_cash.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1_insert_cash.ColumnHeadersHeight = 30
        Me.DataGridView1_insert_cash.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column12, Me.Column6, Me.Column1, Me.Column2, Me.Column3, Me.Column10, Me.Column5, Me.Column4, Me.Column8, Me.Column7, Me.Column9})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_insert_cash.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1_insert_cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_insert_cash.EnableHeadersVisualStyles = False
        Me.DataGridView1_insert_cash.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1_insert_cash.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1_insert_cash.Name = "DataGridView1_insert_cash"
        Me.DataGridView1_insert_cash.RowHeadersVisible = False
        Me.DataGridView1_insert_cash.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1_insert_cash.RowTemplate.Height = 24
        Me.DataGridView1_insert_cash.Size = New System.Drawing.Size(1194, 297)
        Me.DataGridView1_insert_cash.TabIndex = 117
        '
        'Column11
        '
        Me.Column11.FillWeight = 40.0!
        Me.Column11.HeaderText = "..."
        Me.Column11.Name = "Column11"
        Me.Column11.Text = "..."
        Me.Column11.UseColumnTextForButtonValue = True
        '
        'Column12
        '
        Me.Column12.FillWeight = 50.0!
        Me.Column12.HeaderText = "category_id"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.FillWeight = 50.0!
        Me.Column6.HeaderText = "item_id"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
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
        Me.Column2.HeaderText = "รหัส"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.FillWeight = 200.0!
        Me.Column3.HeaderText = "ชื่อสินค้า"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.HeaderText = "หมายเหตุ"
        Me.Column10.Name = "Column10"
        '
        'Column5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.HeaderText = "หน่วยนับ"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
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
        'Column7
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column7.HeaderText = "ส่วนลด"
        Me.Column7.Name = "Column7"
        '
        'Column9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column9.HeaderText = "รวมราคา"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LabelControl21)
        Me.PanelControl3.Controls.Add(Me.txt_total_after_withholding)
        Me.PanelControl3.Controls.Add(Me.chk_withholding)
        Me.PanelControl3.Controls.Add(Me.txt_withholding_percent)
        Me.PanelControl3.Controls.Add(Me.LabelControl20)
        Me.PanelControl3.Controls.Add(Me.txt_withholding_amount)
        Me.PanelControl3.Controls.Add(Me.btn_Save)
        Me.PanelControl3.Controls.Add(Me.Txt_Remark)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.chk_vatType_include)
        Me.PanelControl3.Controls.Add(Me.txt_vat_percent)
        Me.PanelControl3.Controls.Add(Me.LabelControl18)
        Me.PanelControl3.Controls.Add(Me.LabelControl17)
        Me.PanelControl3.Controls.Add(Me.LabelControl16)
        Me.PanelControl3.Controls.Add(Me.LabelControl15)
        Me.PanelControl3.Controls.Add(Me.LabelControl14)
        Me.PanelControl3.Controls.Add(Me.txt_total_price_Grand)
        Me.PanelControl3.Controls.Add(Me.txt_vatAmount)
        Me.PanelControl3.Controls.Add(Me.txt_total_priceNext)
        Me.PanelControl3.Controls.Add(Me.txt_discountAmount)
        Me.PanelControl3.Controls.Add(Me.txt_total_price)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 320)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1194, 227)
        Me.PanelControl3.TabIndex = 119
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(919, 127)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl21.TabIndex = 270
        Me.LabelControl21.Text = "รวมราคาสุทธิ :"
        '
        'txt_total_after_withholding
        '
        Me.txt_total_after_withholding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_after_withholding.BackColor = System.Drawing.Color.White
        Me.txt_total_after_withholding.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_after_withholding.Location = New System.Drawing.Point(1004, 122)
        Me.txt_total_after_withholding.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_total_after_withholding.Name = "txt_total_after_withholding"
        Me.txt_total_after_withholding.ReadOnly = True
        Me.txt_total_after_withholding.Size = New System.Drawing.Size(184, 26)
        Me.txt_total_after_withholding.TabIndex = 269
        Me.txt_total_after_withholding.Text = "0.00"
        Me.txt_total_after_withholding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_withholding
        '
        Me.chk_withholding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_withholding.Location = New System.Drawing.Point(761, 98)
        Me.chk_withholding.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chk_withholding.Name = "chk_withholding"
        Me.chk_withholding.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_withholding.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.chk_withholding.Properties.Appearance.Options.UseFont = True
        Me.chk_withholding.Properties.Appearance.Options.UseForeColor = True
        Me.chk_withholding.Properties.Caption = "ภาษีหัก ณ ที่จ่าย"
        Me.chk_withholding.Size = New System.Drawing.Size(120, 20)
        Me.chk_withholding.TabIndex = 268
        '
        'txt_withholding_percent
        '
        Me.txt_withholding_percent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_withholding_percent.BackColor = System.Drawing.Color.White
        Me.txt_withholding_percent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_withholding_percent.Location = New System.Drawing.Point(1004, 94)
        Me.txt_withholding_percent.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_withholding_percent.Name = "txt_withholding_percent"
        Me.txt_withholding_percent.Size = New System.Drawing.Size(51, 23)
        Me.txt_withholding_percent.TabIndex = 267
        Me.txt_withholding_percent.Text = "3 %"
        Me.txt_withholding_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(900, 98)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl20.TabIndex = 266
        Me.LabelControl20.Text = "ภาษีหัก ณ ที่จ่าย :"
        '
        'txt_withholding_amount
        '
        Me.txt_withholding_amount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_withholding_amount.BackColor = System.Drawing.Color.White
        Me.txt_withholding_amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_withholding_amount.Location = New System.Drawing.Point(1062, 93)
        Me.txt_withholding_amount.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_withholding_amount.Name = "txt_withholding_amount"
        Me.txt_withholding_amount.ReadOnly = True
        Me.txt_withholding_amount.Size = New System.Drawing.Size(128, 26)
        Me.txt_withholding_amount.TabIndex = 265
        Me.txt_withholding_amount.Text = "0.00"
        Me.txt_withholding_amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(479, 162)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(179, 44)
        Me.btn_Save.TabIndex = 183
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(94, 6)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(563, 26)
        Me.Txt_Remark.TabIndex = 229
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(20, 11)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 16)
        Me.Label14.TabIndex = 228
        Me.Label14.Text = "หมายเหตุ :"
        '
        'chk_vatType_include
        '
        Me.chk_vatType_include.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_vatType_include.Location = New System.Drawing.Point(761, 154)
        Me.chk_vatType_include.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chk_vatType_include.Name = "chk_vatType_include"
        Me.chk_vatType_include.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_vatType_include.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chk_vatType_include.Properties.Appearance.Options.UseFont = True
        Me.chk_vatType_include.Properties.Appearance.Options.UseForeColor = True
        Me.chk_vatType_include.Properties.Caption = "ราคาสินค้ารวมภาษีแล้ว"
        Me.chk_vatType_include.Size = New System.Drawing.Size(143, 20)
        Me.chk_vatType_include.TabIndex = 264
        '
        'txt_vat_percent
        '
        Me.txt_vat_percent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_vat_percent.BackColor = System.Drawing.Color.White
        Me.txt_vat_percent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vat_percent.Location = New System.Drawing.Point(1004, 152)
        Me.txt_vat_percent.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_vat_percent.Name = "txt_vat_percent"
        Me.txt_vat_percent.Size = New System.Drawing.Size(51, 23)
        Me.txt_vat_percent.TabIndex = 263
        Me.txt_vat_percent.Text = "7 %"
        Me.txt_vat_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(869, 185)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl18.TabIndex = 262
        Me.LabelControl18.Text = "ราคารวมภาษีมูลค่าเพิ่ม :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(914, 156)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl17.TabIndex = 261
        Me.LabelControl17.Text = "ภาษีมูลค่าเพิ่ม :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(883, 70)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl16.TabIndex = 260
        Me.LabelControl16.Text = "รวมราคาหลังส่วนลด :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(912, 40)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl15.TabIndex = 259
        Me.LabelControl15.Text = "ส่วนลดท้ายบิล :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(875, 11)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl14.TabIndex = 258
        Me.LabelControl14.Text = "ราคารวมสินค้าทั้งหมด :"
        '
        'txt_total_price_Grand
        '
        Me.txt_total_price_Grand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_price_Grand.BackColor = System.Drawing.Color.White
        Me.txt_total_price_Grand.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_price_Grand.Location = New System.Drawing.Point(1004, 180)
        Me.txt_total_price_Grand.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_total_price_Grand.Name = "txt_total_price_Grand"
        Me.txt_total_price_Grand.ReadOnly = True
        Me.txt_total_price_Grand.Size = New System.Drawing.Size(184, 26)
        Me.txt_total_price_Grand.TabIndex = 256
        Me.txt_total_price_Grand.Text = "0.00"
        Me.txt_total_price_Grand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_vatAmount
        '
        Me.txt_vatAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_vatAmount.BackColor = System.Drawing.Color.White
        Me.txt_vatAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vatAmount.Location = New System.Drawing.Point(1062, 151)
        Me.txt_vatAmount.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_vatAmount.Name = "txt_vatAmount"
        Me.txt_vatAmount.ReadOnly = True
        Me.txt_vatAmount.Size = New System.Drawing.Size(128, 26)
        Me.txt_vatAmount.TabIndex = 255
        Me.txt_vatAmount.Text = "0.00"
        Me.txt_vatAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_total_priceNext
        '
        Me.txt_total_priceNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_priceNext.BackColor = System.Drawing.Color.White
        Me.txt_total_priceNext.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_priceNext.Location = New System.Drawing.Point(1004, 64)
        Me.txt_total_priceNext.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_total_priceNext.Name = "txt_total_priceNext"
        Me.txt_total_priceNext.ReadOnly = True
        Me.txt_total_priceNext.Size = New System.Drawing.Size(184, 26)
        Me.txt_total_priceNext.TabIndex = 254
        Me.txt_total_priceNext.Text = "0.00"
        Me.txt_total_priceNext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_discountAmount
        '
        Me.txt_discountAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_discountAmount.BackColor = System.Drawing.Color.White
        Me.txt_discountAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_discountAmount.Location = New System.Drawing.Point(1004, 35)
        Me.txt_discountAmount.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_discountAmount.Name = "txt_discountAmount"
        Me.txt_discountAmount.Size = New System.Drawing.Size(184, 26)
        Me.txt_discountAmount.TabIndex = 253
        Me.txt_discountAmount.Text = "0.00"
        Me.txt_discountAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_total_price
        '
        Me.txt_total_price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_total_price.BackColor = System.Drawing.Color.White
        Me.txt_total_price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total_price.Location = New System.Drawing.Point(1004, 6)
        Me.txt_total_price.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_total_price.Name = "txt_total_price"
        Me.txt_total_price.ReadOnly = True
        Me.txt_total_price.Size = New System.Drawing.Size(184, 26)
        Me.txt_total_price.TabIndex = 252
        Me.txt_total_price.Text = "0.00"
        Me.txt_total_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad, Me.btn_delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 80)
        '
        'btn_ad
        '
        Me.btn_ad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad.Image = My.Resources.Resources.addfooter_32x32
        Me.btn_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad.Name = "btn_ad"
        Me.btn_ad.Size = New System.Drawing.Size(160, 38)
        Me.btn_ad.Text = "เพิ่มรายการ"
        '
        'btn_delete
        '
        Me.btn_delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete.ForeColor = System.Drawing.Color.Red
        Me.btn_delete.Image = My.Resources.Resources.clear_32x32
        Me.btn_delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(160, 38)
        Me.btn_delete.Text = "ลบออก"
        '
        'frm_cash_create
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1198, 673)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_cash_create"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สร้างใบชำระเงินสด"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txt_division_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_suppiler_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_bill_Number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.DataGridView1_insert_cash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.chk_withholding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_vatType_include.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_bill_Number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1_cash As DateTimePicker
    Friend WithEvents Combo_create_by As ComboBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txt_supplier_phone As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_supplier_add As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_supplier_name_show As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_supplier_code_show As TextBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1_insert_cash As DataGridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_total_after_withholding As TextBox
    Friend WithEvents chk_withholding As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt_withholding_percent As TextBox
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_withholding_amount As TextBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Remark As TextBox
    Private WithEvents Label14 As Label
    Friend WithEvents chk_vatType_include As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt_vat_percent As TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_total_price_Grand As TextBox
    Friend WithEvents txt_vatAmount As TextBox
    Friend WithEvents txt_total_priceNext As TextBox
    Friend WithEvents txt_discountAmount As TextBox
    Friend WithEvents txt_total_price As TextBox
    Friend WithEvents txt_division_name As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_suppiler_name As TextBox
    Friend WithEvents txt_suppiler_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_ad As ToolStripMenuItem
    Friend WithEvents btn_delete As ToolStripMenuItem
    Friend WithEvents Column11 As DataGridViewButtonColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
End Class
