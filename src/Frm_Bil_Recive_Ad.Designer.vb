<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Bil_Recive_Ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Bil_Recive_Ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Check_Serial_Show = New System.Windows.Forms.CheckBox()
        Me.Btn_Ad_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_DL_Name = New System.Windows.Forms.TextBox()
        Me.Txt_DL_ID = New DevExpress.XtraEditors.ButtonEdit()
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
        Me.Lbl_Arert = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Ex_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat_Type = New System.Windows.Forms.ComboBox()
        Me.Txt_Total_Next_vat = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_PriceNext = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(1298, 24)
        Me.Lbl_Title.TabIndex = 49
        Me.Lbl_Title.Text = "เปิดบิลรับเข้าสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Check_Serial_Show)
        Me.PanelControl1.Controls.Add(Me.Btn_Ad_Prd)
        Me.PanelControl1.Controls.Add(Me.Txt_DL_Name)
        Me.PanelControl1.Controls.Add(Me.Txt_DL_ID)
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
        Me.PanelControl1.Location = New System.Drawing.Point(0, 24)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1298, 128)
        Me.PanelControl1.TabIndex = 50
        '
        'Check_Serial_Show
        '
        Me.Check_Serial_Show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Serial_Show.AutoSize = True
        Me.Check_Serial_Show.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_Serial_Show.ForeColor = System.Drawing.Color.Blue
        Me.Check_Serial_Show.Location = New System.Drawing.Point(1094, 98)
        Me.Check_Serial_Show.Name = "Check_Serial_Show"
        Me.Check_Serial_Show.Size = New System.Drawing.Size(188, 20)
        Me.Check_Serial_Show.TabIndex = 266
        Me.Check_Serial_Show.Text = " แสดงหมายเลขประจำตัวสินค้า"
        Me.Check_Serial_Show.UseVisualStyleBackColor = True
        '
        'Btn_Ad_Prd
        '
        Me.Btn_Ad_Prd.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Prd.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_Prd.Appearance.Options.UseFont = True
        Me.Btn_Ad_Prd.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad_Prd.ImageOptions.Image = My.Resources.Resources.add_16x16
        Me.Btn_Ad_Prd.Location = New System.Drawing.Point(705, 88)
        Me.Btn_Ad_Prd.Name = "Btn_Ad_Prd"
        Me.Btn_Ad_Prd.Size = New System.Drawing.Size(141, 31)
        Me.Btn_Ad_Prd.TabIndex = 265
        Me.Btn_Ad_Prd.Text = " เลือกสินค้า"
        '
        'Txt_DL_Name
        '
        Me.Txt_DL_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_DL_Name.BackColor = System.Drawing.Color.White
        Me.Txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DL_Name.Location = New System.Drawing.Point(351, 35)
        Me.Txt_DL_Name.Multiline = True
        Me.Txt_DL_Name.Name = "Txt_DL_Name"
        Me.Txt_DL_Name.ReadOnly = True
        Me.Txt_DL_Name.Size = New System.Drawing.Size(926, 25)
        Me.Txt_DL_Name.TabIndex = 264
        '
        'Txt_DL_ID
        '
        Me.Txt_DL_ID.EditValue = ""
        Me.Txt_DL_ID.Location = New System.Drawing.Point(119, 35)
        Me.Txt_DL_ID.Name = "Txt_DL_ID"
        Me.Txt_DL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DL_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_DL_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_DL_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_DL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_DL_ID.Size = New System.Drawing.Size(226, 24)
        Me.Txt_DL_ID.TabIndex = 263
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 18)
        Me.LabelControl2.TabIndex = 262
        Me.LabelControl2.Text = "รหัสผู้จำหน่าย :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(404, 95)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(68, 18)
        Me.LabelControl9.TabIndex = 261
        Me.LabelControl9.Text = "ผู้รับสินค้า :"
        '
        'Txt_EM_2
        '
        Me.Txt_EM_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_2.BackColor = System.Drawing.Color.White
        Me.Txt_EM_2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_2.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_2.FormattingEnabled = True
        Me.Txt_EM_2.Location = New System.Drawing.Point(486, 93)
        Me.Txt_EM_2.Name = "Txt_EM_2"
        Me.Txt_EM_2.Size = New System.Drawing.Size(199, 26)
        Me.Txt_EM_2.TabIndex = 260
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(15, 96)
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
        Me.Txt_EM_1.Location = New System.Drawing.Point(119, 93)
        Me.Txt_EM_1.Name = "Txt_EM_1"
        Me.Txt_EM_1.Size = New System.Drawing.Size(227, 26)
        Me.Txt_EM_1.TabIndex = 258
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(486, 64)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(199, 25)
        Me.DateTimePicker1.TabIndex = 257
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(391, 65)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl8.TabIndex = 256
        Me.LabelControl8.Text = "วันที่เอกสาร :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(119, 64)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(226, 24)
        Me.Txt_Bil_ID.TabIndex = 255
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(17, 69)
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
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(926, 25)
        Me.Txt_Shop_Name.TabIndex = 253
        '
        'Txt_Shop_ID
        '
        Me.Txt_Shop_ID.EditValue = ""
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
        Me.LabelControl5.Location = New System.Drawing.Point(39, 11)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl5.TabIndex = 236
        Me.LabelControl5.Text = "รหัสสาขา :"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Lbl_Arert)
        Me.PanelControl2.Controls.Add(Me.Txt_Remark)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.btn_Save)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Qty)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Ex_Vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.Txt_Vat_Type)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Next_vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.Txt_Vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_PriceNext)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.Txt_Discount)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 547)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1298, 189)
        Me.PanelControl2.TabIndex = 51
        '
        'Lbl_Arert
        '
        Me.Lbl_Arert.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Arert.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Arert.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Arert.Appearance.Options.UseFont = True
        Me.Lbl_Arert.Appearance.Options.UseForeColor = True
        Me.Lbl_Arert.Location = New System.Drawing.Point(344, 94)
        Me.Lbl_Arert.Name = "Lbl_Arert"
        Me.Lbl_Arert.Size = New System.Drawing.Size(440, 18)
        Me.Lbl_Arert.TabIndex = 260
        Me.Lbl_Arert.Text = "** ไม่สามารถแก้ใขได้ เนื่องจากมีการนำเลข Serial ออกจำหน่ายแล้ว ! **"
        Me.Lbl_Arert.Visible = False
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(85, 6)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(425, 27)
        Me.Txt_Remark.TabIndex = 259
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(13, 12)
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
        Me.btn_Save.Location = New System.Drawing.Point(460, 128)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(241, 44)
        Me.btn_Save.TabIndex = 257
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(787, 6)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.ReadOnly = True
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(172, 26)
        Me.Txt_Total_Qty.TabIndex = 256
        Me.Txt_Total_Qty.Text = "0.00"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(717, 11)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 255
        Me.LabelControl3.Text = "รวมจำนวน :"
        '
        'Txt_Total_Ex_Vat
        '
        Me.Txt_Total_Ex_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Ex_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Ex_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Ex_Vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Ex_Vat.Location = New System.Drawing.Point(1106, 94)
        Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
        Me.Txt_Total_Ex_Vat.ReadOnly = True
        Me.Txt_Total_Ex_Vat.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Ex_Vat.TabIndex = 254
        Me.Txt_Total_Ex_Vat.Text = "0.00"
        Me.Txt_Total_Ex_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(984, 100)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl18.TabIndex = 253
        Me.LabelControl18.Text = "รวมมูลค่าก่อนภาษี  :"
        '
        'Txt_Vat_Type
        '
        Me.Txt_Vat_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Vat_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Vat_Type.BackColor = System.Drawing.Color.White
        Me.Txt_Vat_Type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat_Type.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Vat_Type.FormattingEnabled = True
        Me.Txt_Vat_Type.Items.AddRange(New Object() {"Non-Vat", "in-Vat", "Ex-Vat"})
        Me.Txt_Vat_Type.Location = New System.Drawing.Point(874, 128)
        Me.Txt_Vat_Type.Name = "Txt_Vat_Type"
        Me.Txt_Vat_Type.Size = New System.Drawing.Size(85, 22)
        Me.Txt_Vat_Type.TabIndex = 252
        Me.Txt_Vat_Type.Text = "Non-Vat"
        '
        'Txt_Total_Next_vat
        '
        Me.Txt_Total_Next_vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Next_vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Next_vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Next_vat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Next_vat.Location = New System.Drawing.Point(1106, 153)
        Me.Txt_Total_Next_vat.Name = "Txt_Total_Next_vat"
        Me.Txt_Total_Next_vat.ReadOnly = True
        Me.Txt_Total_Next_vat.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Next_vat.TabIndex = 251
        Me.Txt_Total_Next_vat.Text = "0.00"
        Me.Txt_Total_Next_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(961, 159)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(134, 16)
        Me.LabelControl17.TabIndex = 250
        Me.LabelControl17.Text = "มูลค่ารวมภาษีมูลค่าเพิ่ม :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Vat.Location = New System.Drawing.Point(1106, 124)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Vat.TabIndex = 249
        Me.Txt_Vat.Text = "0.00"
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(980, 130)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl16.TabIndex = 248
        Me.LabelControl16.Text = "ภาษีมูลค่าเพิ่ม 7 %  :"
        '
        'Txt_Total_PriceNext
        '
        Me.Txt_Total_PriceNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_PriceNext.BackColor = System.Drawing.Color.White
        Me.Txt_Total_PriceNext.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_PriceNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_PriceNext.Location = New System.Drawing.Point(1106, 64)
        Me.Txt_Total_PriceNext.Name = "Txt_Total_PriceNext"
        Me.Txt_Total_PriceNext.ReadOnly = True
        Me.Txt_Total_PriceNext.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_PriceNext.TabIndex = 247
        Me.Txt_Total_PriceNext.Text = "0.00"
        Me.Txt_Total_PriceNext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(976, 70)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl15.TabIndex = 246
        Me.LabelControl15.Text = "รวมมูลค่าหลังส่วนลด :"
        '
        'Txt_Discount
        '
        Me.Txt_Discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Discount.BackColor = System.Drawing.Color.White
        Me.Txt_Discount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Discount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Discount.Location = New System.Drawing.Point(1106, 35)
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Discount.TabIndex = 245
        Me.Txt_Discount.Text = "0.00"
        Me.Txt_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(1048, 40)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl14.TabIndex = 244
        Me.LabelControl14.Text = "ส่วนลด :"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price.Location = New System.Drawing.Point(1106, 6)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Total_Price.TabIndex = 243
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(1040, 11)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl10.TabIndex = 242
        Me.LabelControl10.Text = "รวมราคา :"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 152)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(840, 395)
        Me.GroupControl1.TabIndex = 112
        Me.GroupControl1.Text = " 1. รายการสินค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 24)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(836, 369)
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "  รหัส/บาร์โค้ด"
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "   รายการสินค้า"
        Me.ColumnHeader3.Width = 250
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "จำนวน"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "หน่วยนับ"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = " ต้นทุน/หน่วย"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = " รวมราคา"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 120
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(222, 42)
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = CType(resources.GetObject("Btn_Delete.Image"), System.Drawing.Image)
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(221, 38)
        Me.Btn_Delete.Text = " เอาบรายการออก"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.ListView2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(846, 152)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(452, 395)
        Me.GroupControl2.TabIndex = 113
        Me.GroupControl2.Text = "2.  หมายเลข Serial number"
        Me.GroupControl2.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 24)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(448, 369)
        Me.ListView2.TabIndex = 4
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "*"
        Me.ColumnHeader8.Width = 40
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "  รหัส/บาร์โค้ด"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "   รายการสินค้า"
        Me.ColumnHeader10.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "เลข Serial Number"
        Me.ColumnHeader11.Width = 180
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "P_Price"
        Me.ColumnHeader12.Width = 0
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(840, 152)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 395)
        Me.SplitterControl1.TabIndex = 114
        Me.SplitterControl1.TabStop = False
        '
        'frm_Bil_Recive_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 736)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Bil_Recive_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปิดบิลรับเข้าสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Txt_Shop_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Name As TextBox
    Friend WithEvents Txt_Bil_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_1 As ComboBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_2 As ComboBox
    Friend WithEvents Txt_DL_Name As TextBox
    Friend WithEvents Txt_DL_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Ad_Prd As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ListView2 As ListView
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents Txt_Total_Ex_Vat As TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Vat_Type As ComboBox
    Friend WithEvents Txt_Total_Next_vat As TextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Vat As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_PriceNext As TextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Discount As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Price As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Qty As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Remark As TextBox
    Private WithEvents Label14 As Label
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents Lbl_Arert As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Check_Serial_Show As CheckBox
End Class
