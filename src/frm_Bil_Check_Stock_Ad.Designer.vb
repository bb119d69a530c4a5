<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Bil_Check_Stock_Ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Bil_Check_Stock_Ad))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ComboCountScope = New System.Windows.Forms.ComboBox()
        Me.LblCountScope = New System.Windows.Forms.Label()
        Me.LblCountInfo = New System.Windows.Forms.Label()
        Me.LblCountScopeHelp = New System.Windows.Forms.Label()
        Me.BtnRestartCount = New System.Windows.Forms.Button()
        Me.Btn_Sum_List = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_x_Qty = New System.Windows.Forms.TextBox()
        Me.RadioButton2_SN = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_Prd_ID = New System.Windows.Forms.RadioButton()
        Me.txt_Scan = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_2 = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Shop_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CountTabs = New System.Windows.Forms.TabControl()
        Me.TotalsPage = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.SerialPage = New System.Windows.Forms.TabPage()
        Me.SerialCountGrid = New System.Windows.Forms.DataGridView()
        Me.SerialProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialResult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.CountTabs.SuspendLayout()
        Me.TotalsPage.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SerialPage.SuspendLayout()
        CType(Me.SerialCountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1363, 26)
        Me.Lbl_Title.TabIndex = 51
        Me.Lbl_Title.Text = "เปิดบิลเช็คสต๊อกสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ComboCountScope)
        Me.PanelControl1.Controls.Add(Me.LblCountScope)
        Me.PanelControl1.Controls.Add(Me.LblCountInfo)
        Me.PanelControl1.Controls.Add(Me.LblCountScopeHelp)
        Me.PanelControl1.Controls.Add(Me.BtnRestartCount)
        Me.PanelControl1.Controls.Add(Me.Btn_Sum_List)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.Txt_x_Qty)
        Me.PanelControl1.Controls.Add(Me.RadioButton2_SN)
        Me.PanelControl1.Controls.Add(Me.RadioButton1_Prd_ID)
        Me.PanelControl1.Controls.Add(Me.txt_Scan)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.Txt_EM_2)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.Txt_EM_1)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.Txt_Bil_ID)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.Txt_Shop_Name)
        Me.PanelControl1.Controls.Add(Me.Txt_Shop_ID)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 26)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1363, 258)
        Me.PanelControl1.TabIndex = 52
        '
        'ComboCountScope
        '
        Me.ComboCountScope.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCountScope.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCountScope.Items.AddRange(New Object() {"เฉพาะสินค้าที่นับ", "สินค้าทั้งสาขา"})
        Me.ComboCountScope.Location = New System.Drawing.Point(118, 130)
        Me.ComboCountScope.Name = "ComboCountScope"
        Me.ComboCountScope.Size = New System.Drawing.Size(225, 26)
        Me.ComboCountScope.TabIndex = 0
        '
        'LblCountScope
        '
        Me.LblCountScope.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LblCountScope.Location = New System.Drawing.Point(23, 134)
        Me.LblCountScope.Name = "LblCountScope"
        Me.LblCountScope.Size = New System.Drawing.Size(95, 26)
        Me.LblCountScope.TabIndex = 1
        Me.LblCountScope.Text = "ขอบเขตการนับ"
        '
        'LblCountInfo
        '
        Me.LblCountInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCountInfo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountInfo.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LblCountInfo.Location = New System.Drawing.Point(23, 166)
        Me.LblCountInfo.Name = "LblCountInfo"
        Me.LblCountInfo.Size = New System.Drawing.Size(1320, 24)
        Me.LblCountInfo.TabIndex = 2
        Me.LblCountInfo.Text = "บันทึกผลตรวจนับเท่านั้น ไม่ปรับสต็อกจริง"
        '
        'LblCountScopeHelp
        '
        Me.LblCountScopeHelp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCountScopeHelp.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountScopeHelp.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LblCountScopeHelp.Location = New System.Drawing.Point(23, 191)
        Me.LblCountScopeHelp.Name = "LblCountScopeHelp"
        Me.LblCountScopeHelp.Size = New System.Drawing.Size(1320, 60)
        Me.LblCountScopeHelp.TabIndex = 3
        Me.LblCountScopeHelp.Text = "เลือกขอบเขตการนับเพื่อดูคำอธิบายและตัวอย่าง"
        '
        'BtnRestartCount
        '
        Me.BtnRestartCount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.BtnRestartCount.Location = New System.Drawing.Point(356, 129)
        Me.BtnRestartCount.Name = "BtnRestartCount"
        Me.BtnRestartCount.Size = New System.Drawing.Size(145, 29)
        Me.BtnRestartCount.TabIndex = 3
        Me.BtnRestartCount.Text = "เริ่มนับใหม่"
        '
        'Btn_Sum_List
        '
        Me.Btn_Sum_List.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Sum_List.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Sum_List.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Sum_List.Appearance.Options.UseFont = True
        Me.Btn_Sum_List.Appearance.Options.UseForeColor = True
        Me.Btn_Sum_List.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sum_List.ImageOptions.Image = CType(resources.GetObject("Btn_Sum_List.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Sum_List.Location = New System.Drawing.Point(1157, 96)
        Me.Btn_Sum_List.Name = "Btn_Sum_List"
        Me.Btn_Sum_List.Size = New System.Drawing.Size(196, 32)
        Me.Btn_Sum_List.TabIndex = 260
        Me.Btn_Sum_List.Text = "เทียบผลตรวจนับ"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(43, 102)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl4.TabIndex = 267
        Me.LabelControl4.Text = "x จำนวน :"
        '
        'Txt_x_Qty
        '
        Me.Txt_x_Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_x_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_x_Qty.Location = New System.Drawing.Point(119, 98)
        Me.Txt_x_Qty.Name = "Txt_x_Qty"
        Me.Txt_x_Qty.Size = New System.Drawing.Size(224, 26)
        Me.Txt_x_Qty.TabIndex = 266
        Me.Txt_x_Qty.Text = "1"
        Me.Txt_x_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton2_SN
        '
        Me.RadioButton2_SN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2_SN.AutoSize = True
        Me.RadioButton2_SN.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2_SN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton2_SN.Location = New System.Drawing.Point(948, 102)
        Me.RadioButton2_SN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_SN.Name = "RadioButton2_SN"
        Me.RadioButton2_SN.Size = New System.Drawing.Size(203, 21)
        Me.RadioButton2_SN.TabIndex = 265
        Me.RadioButton2_SN.Text = " ( สต็อกซีเรียลนัมเบอร์ SN )"
        Me.RadioButton2_SN.UseVisualStyleBackColor = True
        '
        'RadioButton1_Prd_ID
        '
        Me.RadioButton1_Prd_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1_Prd_ID.AutoSize = True
        Me.RadioButton1_Prd_ID.Checked = True
        Me.RadioButton1_Prd_ID.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1_Prd_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1_Prd_ID.Location = New System.Drawing.Point(795, 102)
        Me.RadioButton1_Prd_ID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Prd_ID.Name = "RadioButton1_Prd_ID"
        Me.RadioButton1_Prd_ID.Size = New System.Drawing.Size(122, 21)
        Me.RadioButton1_Prd_ID.TabIndex = 264
        Me.RadioButton1_Prd_ID.TabStop = True
        Me.RadioButton1_Prd_ID.Text = " ( สต็อกทั่วไป )"
        Me.RadioButton1_Prd_ID.UseVisualStyleBackColor = True
        '
        'txt_Scan
        '
        Me.txt_Scan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Scan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Scan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Scan.Location = New System.Drawing.Point(504, 98)
        Me.txt_Scan.Name = "txt_Scan"
        Me.txt_Scan.Size = New System.Drawing.Size(285, 26)
        Me.txt_Scan.TabIndex = 262
        Me.txt_Scan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(357, 102)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(141, 18)
        Me.LabelControl2.TabIndex = 263
        Me.LabelControl2.Text = "สแกนบาร์โค้ดสินค้า/SN"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(423, 71)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl9.TabIndex = 261
        Me.LabelControl9.Text = "ผู้ตรวจนับ :"
        '
        'Txt_EM_2
        '
        Me.Txt_EM_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_2.BackColor = System.Drawing.Color.White
        Me.Txt_EM_2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_2.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_2.FormattingEnabled = True
        Me.Txt_EM_2.Location = New System.Drawing.Point(504, 68)
        Me.Txt_EM_2.Name = "Txt_EM_2"
        Me.Txt_EM_2.Size = New System.Drawing.Size(227, 26)
        Me.Txt_EM_2.TabIndex = 260
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(400, 40)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl6.TabIndex = 259
        Me.LabelControl6.Text = "ผู้ออกเอกสาร :"
        '
        'Txt_EM_1
        '
        Me.Txt_EM_1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_1.BackColor = System.Drawing.Color.White
        Me.Txt_EM_1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_1.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_1.FormattingEnabled = True
        Me.Txt_EM_1.Location = New System.Drawing.Point(504, 37)
        Me.Txt_EM_1.Name = "Txt_EM_1"
        Me.Txt_EM_1.Size = New System.Drawing.Size(227, 26)
        Me.Txt_EM_1.TabIndex = 258
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(119, 36)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(227, 26)
        Me.DateTimePicker1.TabIndex = 257
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(24, 37)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl8.TabIndex = 256
        Me.LabelControl8.Text = "วันที่เอกสาร :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(119, 66)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Properties.ReadOnly = True
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(226, 24)
        Me.Txt_Bil_ID.TabIndex = 255
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 18)
        Me.LabelControl1.TabIndex = 254
        Me.LabelControl1.Text = "เลขที่เอกสาร :"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(351, 6)
        Me.Txt_Shop_Name.Multiline = True
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.ReadOnly = True
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(992, 25)
        Me.Txt_Shop_Name.TabIndex = 253
        '
        'Txt_Shop_ID
        '
        Me.Txt_Shop_ID.EditValue = ""
        Me.Txt_Shop_ID.Enabled = False
        Me.Txt_Shop_ID.Location = New System.Drawing.Point(119, 6)
        Me.Txt_Shop_ID.Name = "Txt_Shop_ID"
        Me.Txt_Shop_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Shop_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Shop_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Shop_ID.Size = New System.Drawing.Size(226, 24)
        Me.Txt_Shop_ID.TabIndex = 237
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(39, 7)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl5.TabIndex = 236
        Me.LabelControl5.Text = "รหัสสาขา :"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Txt_Remark)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.btn_Save)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Qty)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 664)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1363, 72)
        Me.PanelControl2.TabIndex = 53
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(78, 6)
        Me.Txt_Remark.Multiline = True
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Remark.Size = New System.Drawing.Size(411, 51)
        Me.Txt_Remark.TabIndex = 259
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(6, 12)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 16)
        Me.Label14.TabIndex = 258
        Me.Label14.Text = "หมายเหตุ"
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
        Me.btn_Save.Location = New System.Drawing.Point(1110, 6)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(241, 44)
        Me.btn_Save.TabIndex = 257
        Me.btn_Save.Text = "บันทึกผลตรวจนับ"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(539, 6)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.ReadOnly = True
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(184, 27)
        Me.Txt_Total_Qty.TabIndex = 256
        Me.Txt_Total_Qty.Text = "0.00"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(574, 39)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 18)
        Me.LabelControl3.TabIndex = 255
        Me.LabelControl3.Text = "รวมจำนวนนับได้ "
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 284)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(722, 380)
        Me.GroupControl1.TabIndex = 114
        Me.GroupControl1.Text = " รายการที่ตรวจนับ"
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DataGridView1.Location = New System.Drawing.Point(2, 24)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(718, 354)
        Me.DataGridView1.TabIndex = 115
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.CountTabs)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(728, 284)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(635, 380)
        Me.GroupControl2.TabIndex = 115
        Me.GroupControl2.Text = " เปรียบเทียบรายการสินค้า"
        '
        'CountTabs
        '
        Me.CountTabs.Controls.Add(Me.TotalsPage)
        Me.CountTabs.Controls.Add(Me.SerialPage)
        Me.CountTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountTabs.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CountTabs.Location = New System.Drawing.Point(2, 24)
        Me.CountTabs.Name = "CountTabs"
        Me.CountTabs.SelectedIndex = 0
        Me.CountTabs.Size = New System.Drawing.Size(631, 354)
        Me.CountTabs.TabIndex = 0
        '
        'TotalsPage
        '
        Me.TotalsPage.Controls.Add(Me.DataGridView2)
        Me.TotalsPage.Location = New System.Drawing.Point(4, 25)
        Me.TotalsPage.Name = "TotalsPage"
        Me.TotalsPage.Size = New System.Drawing.Size(623, 325)
        Me.TotalsPage.TabIndex = 0
        Me.TotalsPage.Text = "จำนวนรายสินค้า"
        '
        'DataGridView2
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersWidth = 50
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(623, 325)
        Me.DataGridView2.TabIndex = 115
        '
        'SerialPage
        '
        Me.SerialPage.Controls.Add(Me.SerialCountGrid)
        Me.SerialPage.Location = New System.Drawing.Point(4, 25)
        Me.SerialPage.Name = "SerialPage"
        Me.SerialPage.Size = New System.Drawing.Size(623, 354)
        Me.SerialPage.TabIndex = 1
        Me.SerialPage.Text = "ตรวจ Serial รายเลข"
        '
        'SerialCountGrid
        '
        Me.SerialCountGrid.AllowUserToAddRows = False
        Me.SerialCountGrid.AllowUserToDeleteRows = False
        Me.SerialCountGrid.BackgroundColor = System.Drawing.Color.White
        Me.SerialCountGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialProduct, Me.SerialName, Me.SerialNumber, Me.SerialResult})
        Me.SerialCountGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SerialCountGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SerialCountGrid.Location = New System.Drawing.Point(0, 0)
        Me.SerialCountGrid.Name = "SerialCountGrid"
        Me.SerialCountGrid.ReadOnly = True
        Me.SerialCountGrid.Size = New System.Drawing.Size(623, 354)
        Me.SerialCountGrid.TabIndex = 0
        '
        'SerialProduct
        '
        Me.SerialProduct.HeaderText = "รหัสสินค้า"
        Me.SerialProduct.Name = "SerialProduct"
        Me.SerialProduct.ReadOnly = True
        Me.SerialProduct.Width = 125
        '
        'SerialName
        '
        Me.SerialName.HeaderText = "ชื่อสินค้า"
        Me.SerialName.Name = "SerialName"
        Me.SerialName.ReadOnly = True
        Me.SerialName.Width = 190
        '
        'SerialNumber
        '
        Me.SerialNumber.HeaderText = "Serial"
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.ReadOnly = True
        Me.SerialNumber.Width = 155
        '
        'SerialResult
        '
        Me.SerialResult.HeaderText = "ผลตรวจ"
        Me.SerialResult.Name = "SerialResult"
        Me.SerialResult.ReadOnly = True
        Me.SerialResult.Width = 300
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(722, 284)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 380)
        Me.SplitterControl1.TabIndex = 116
        Me.SplitterControl1.TabStop = False
        '
        'frm_Bil_Check_Stock_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1363, 736)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MinimumSize = New System.Drawing.Size(1200, 700)
        Me.Name = "frm_Bil_Check_Stock_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปิดบิลเช็คสต๊อกสินค้า"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.CountTabs.ResumeLayout(False)
        Me.TotalsPage.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SerialPage.ResumeLayout(False)
        CType(Me.SerialCountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_2 As ComboBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_1 As ComboBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bil_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Name As TextBox
    Friend WithEvents Txt_Shop_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Remark As TextBox
    Private WithEvents Label14 As Label
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Total_Qty As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Scan As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents RadioButton2_SN As RadioButton
    Friend WithEvents RadioButton1_Prd_ID As RadioButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_x_Qty As TextBox
    Friend WithEvents Btn_Sum_List As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents ComboCountScope As ComboBox
    Friend WithEvents LblCountScope As Label
    Friend WithEvents LblCountInfo As Label
    Friend WithEvents LblCountScopeHelp As Label
    Friend WithEvents BtnRestartCount As Button
    Friend WithEvents CountTabs As TabControl
    Friend WithEvents TotalsPage As TabPage
    Friend WithEvents SerialPage As TabPage
    Friend WithEvents SerialCountGrid As DataGridView
    Friend WithEvents SerialProduct As DataGridViewTextBoxColumn
    Friend WithEvents SerialName As DataGridViewTextBoxColumn
    Friend WithEvents SerialNumber As DataGridViewTextBoxColumn
    Friend WithEvents SerialResult As DataGridViewTextBoxColumn
End Class
