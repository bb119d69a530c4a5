<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Bil_Tranfer_Ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Bil_Tranfer_Ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Check_Serial_Show = New System.Windows.Forms.CheckBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Txt_Scan_Barcode = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Ad_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Shop_Name2 = New System.Windows.Forms.TextBox()
        Me.Txt_Shop_ID2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name1 = New System.Windows.Forms.TextBox()
        Me.Txt_Shop_ID1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_2 = New System.Windows.Forms.ComboBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_RCV = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_DateRCV = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_EM_3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_3 = New System.Windows.Forms.ComboBox()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Shop_ID2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Shop_ID1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1298, 26)
        Me.Lbl_Title.TabIndex = 51
        Me.Lbl_Title.Text = "เปิดบิลโอนสินค้าออก"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Check_Serial_Show)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Controls.Add(Me.Txt_Scan_Barcode)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.Btn_Ad_Prd)
        Me.PanelControl1.Controls.Add(Me.Txt_Shop_Name2)
        Me.PanelControl1.Controls.Add(Me.Txt_Shop_ID2)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.Txt_EM_1)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.Txt_Bil_ID)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.Txt_Shop_Name1)
        Me.PanelControl1.Controls.Add(Me.Txt_Shop_ID1)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 26)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1298, 140)
        Me.PanelControl1.TabIndex = 52
        '
        'Check_Serial_Show
        '
        Me.Check_Serial_Show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Serial_Show.AutoSize = True
        Me.Check_Serial_Show.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_Serial_Show.ForeColor = System.Drawing.Color.Blue
        Me.Check_Serial_Show.Location = New System.Drawing.Point(1098, 112)
        Me.Check_Serial_Show.Name = "Check_Serial_Show"
        Me.Check_Serial_Show.Size = New System.Drawing.Size(188, 20)
        Me.Check_Serial_Show.TabIndex = 272
        Me.Check_Serial_Show.Text = " แสดงหมายเลขประจำตัวสินค้า"
        Me.Check_Serial_Show.UseVisualStyleBackColor = True
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(412, 121)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 14)
        Me.LabelControl4.TabIndex = 271
        Me.LabelControl4.Text = "สแกนบาร์โค้ด"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.bar_code_icon48
        Me.PictureBox1.Location = New System.Drawing.Point(428, 92)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 270
        Me.PictureBox1.TabStop = False
        '
        'Txt_Scan_Barcode
        '
        Me.Txt_Scan_Barcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Scan_Barcode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Scan_Barcode.Location = New System.Drawing.Point(485, 107)
        Me.Txt_Scan_Barcode.Name = "Txt_Scan_Barcode"
        Me.Txt_Scan_Barcode.Size = New System.Drawing.Size(348, 27)
        Me.Txt_Scan_Barcode.TabIndex = 269
        Me.Txt_Scan_Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(11, 45)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl2.TabIndex = 266
        Me.LabelControl2.Text = "รหัสสาขา (ปลายทาง) :"
        '
        'Btn_Ad_Prd
        '
        Me.Btn_Ad_Prd.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Prd.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_Prd.Appearance.Options.UseFont = True
        Me.Btn_Ad_Prd.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ad_Prd.ImageOptions.Image = My.Resources.Resources.add_16x16
        Me.Btn_Ad_Prd.Location = New System.Drawing.Point(839, 107)
        Me.Btn_Ad_Prd.Name = "Btn_Ad_Prd"
        Me.Btn_Ad_Prd.Size = New System.Drawing.Size(113, 28)
        Me.Btn_Ad_Prd.TabIndex = 265
        Me.Btn_Ad_Prd.Text = " เลือกสินค้า"
        '
        'Txt_Shop_Name2
        '
        Me.Txt_Shop_Name2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name2.BackColor = System.Drawing.Color.White
        Me.Txt_Shop_Name2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name2.Location = New System.Drawing.Point(371, 39)
        Me.Txt_Shop_Name2.Multiline = True
        Me.Txt_Shop_Name2.Name = "Txt_Shop_Name2"
        Me.Txt_Shop_Name2.ReadOnly = True
        Me.Txt_Shop_Name2.Size = New System.Drawing.Size(915, 25)
        Me.Txt_Shop_Name2.TabIndex = 264
        '
        'Txt_Shop_ID2
        '
        Me.Txt_Shop_ID2.EditValue = ""
        Me.Txt_Shop_ID2.Location = New System.Drawing.Point(140, 39)
        Me.Txt_Shop_ID2.Name = "Txt_Shop_ID2"
        Me.Txt_Shop_ID2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_ID2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Shop_ID2.Properties.Appearance.Options.UseFont = True
        Me.Txt_Shop_ID2.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Shop_ID2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Shop_ID2.Size = New System.Drawing.Size(226, 24)
        Me.Txt_Shop_ID2.TabIndex = 263
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(54, 104)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(81, 16)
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
        Me.Txt_EM_1.Location = New System.Drawing.Point(140, 100)
        Me.Txt_EM_1.Name = "Txt_EM_1"
        Me.Txt_EM_1.Size = New System.Drawing.Size(227, 26)
        Me.Txt_EM_1.TabIndex = 258
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(485, 70)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(199, 26)
        Me.DateTimePicker1.TabIndex = 257
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(428, 72)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl8.TabIndex = 256
        Me.LabelControl8.Text = "วันที่ส่ง :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(140, 69)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(226, 24)
        Me.Txt_Bil_ID.TabIndex = 255
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(57, 75)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl1.TabIndex = 254
        Me.LabelControl1.Text = "เลขที่เอกสาร :"
        '
        'Txt_Shop_Name1
        '
        Me.Txt_Shop_Name1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Shop_Name1.BackColor = System.Drawing.Color.White
        Me.Txt_Shop_Name1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name1.Location = New System.Drawing.Point(371, 9)
        Me.Txt_Shop_Name1.Multiline = True
        Me.Txt_Shop_Name1.Name = "Txt_Shop_Name1"
        Me.Txt_Shop_Name1.ReadOnly = True
        Me.Txt_Shop_Name1.Size = New System.Drawing.Size(915, 25)
        Me.Txt_Shop_Name1.TabIndex = 253
        '
        'Txt_Shop_ID1
        '
        Me.Txt_Shop_ID1.EditValue = ""
        Me.Txt_Shop_ID1.Location = New System.Drawing.Point(140, 9)
        Me.Txt_Shop_ID1.Name = "Txt_Shop_ID1"
        Me.Txt_Shop_ID1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_ID1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Shop_ID1.Properties.Appearance.Options.UseFont = True
        Me.Txt_Shop_ID1.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Shop_ID1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Shop_ID1.Size = New System.Drawing.Size(226, 24)
        Me.Txt_Shop_ID1.TabIndex = 237
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(24, 15)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl5.TabIndex = 236
        Me.LabelControl5.Text = "รหัสสาขา (ต้นทาง) :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(20, 43)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl9.TabIndex = 261
        Me.LabelControl9.Text = "ผู้จัดส่งสินค้า :"
        '
        'Txt_EM_2
        '
        Me.Txt_EM_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_2.BackColor = System.Drawing.Color.White
        Me.Txt_EM_2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_2.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_2.FormattingEnabled = True
        Me.Txt_EM_2.Location = New System.Drawing.Point(113, 39)
        Me.Txt_EM_2.Name = "Txt_EM_2"
        Me.Txt_EM_2.Size = New System.Drawing.Size(188, 25)
        Me.Txt_EM_2.TabIndex = 260
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.DateTimePicker2_RCV)
        Me.PanelControl2.Controls.Add(Me.Lbl_DateRCV)
        Me.PanelControl2.Controls.Add(Me.Lbl_EM_3)
        Me.PanelControl2.Controls.Add(Me.Txt_EM_3)
        Me.PanelControl2.Controls.Add(Me.Txt_Remark)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.btn_Save)
        Me.PanelControl2.Controls.Add(Me.Txt_EM_2)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Qty)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 525)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1298, 98)
        Me.PanelControl2.TabIndex = 53
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Price.Location = New System.Drawing.Point(1133, 37)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(160, 27)
        Me.Txt_Total_Price.TabIndex = 267
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(1072, 43)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl7.TabIndex = 266
        Me.LabelControl7.Text = "รวมราคา :"
        '
        'DateTimePicker2_RCV
        '
        Me.DateTimePicker2_RCV.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_RCV.Location = New System.Drawing.Point(638, 39)
        Me.DateTimePicker2_RCV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2_RCV.Name = "DateTimePicker2_RCV"
        Me.DateTimePicker2_RCV.Size = New System.Drawing.Size(199, 26)
        Me.DateTimePicker2_RCV.TabIndex = 265
        '
        'Lbl_DateRCV
        '
        Me.Lbl_DateRCV.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_DateRCV.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_DateRCV.Appearance.Options.UseFont = True
        Me.Lbl_DateRCV.Appearance.Options.UseForeColor = True
        Me.Lbl_DateRCV.Location = New System.Drawing.Point(586, 44)
        Me.Lbl_DateRCV.Name = "Lbl_DateRCV"
        Me.Lbl_DateRCV.Size = New System.Drawing.Size(46, 16)
        Me.Lbl_DateRCV.TabIndex = 264
        Me.Lbl_DateRCV.Text = "วันที่รับ :"
        '
        'Lbl_EM_3
        '
        Me.Lbl_EM_3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EM_3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_EM_3.Appearance.Options.UseFont = True
        Me.Lbl_EM_3.Appearance.Options.UseForeColor = True
        Me.Lbl_EM_3.Location = New System.Drawing.Point(318, 43)
        Me.Lbl_EM_3.Name = "Lbl_EM_3"
        Me.Lbl_EM_3.Size = New System.Drawing.Size(61, 16)
        Me.Lbl_EM_3.TabIndex = 263
        Me.Lbl_EM_3.Text = "ผู้รับสินค้า :"
        '
        'Txt_EM_3
        '
        Me.Txt_EM_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_3.BackColor = System.Drawing.Color.White
        Me.Txt_EM_3.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_3.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_3.FormattingEnabled = True
        Me.Txt_EM_3.Location = New System.Drawing.Point(385, 39)
        Me.Txt_EM_3.Name = "Txt_EM_3"
        Me.Txt_EM_3.Size = New System.Drawing.Size(186, 25)
        Me.Txt_EM_3.TabIndex = 262
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(113, 6)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(724, 27)
        Me.Txt_Remark.TabIndex = 259
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(38, 12)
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
        Me.btn_Save.Location = New System.Drawing.Point(867, 26)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(171, 44)
        Me.btn_Save.TabIndex = 257
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(1133, 6)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.ReadOnly = True
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(160, 27)
        Me.Txt_Total_Qty.TabIndex = 256
        Me.Txt_Total_Qty.Text = "0.00"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(1063, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 255
        Me.LabelControl3.Text = "รวมจำนวน :"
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
        Me.GroupControl2.Location = New System.Drawing.Point(985, 166)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(313, 359)
        Me.GroupControl2.TabIndex = 115
        Me.GroupControl2.Text = "2.  หมายเลข Serialnumber"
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
        Me.ListView2.Size = New System.Drawing.Size(309, 333)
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
        Me.ColumnHeader11.Width = 160
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "P_PriceC"
        Me.ColumnHeader12.Width = 0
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
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(979, 166)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 359)
        Me.SplitterControl1.TabIndex = 116
        Me.SplitterControl1.TabStop = False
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
        Me.GroupControl1.Location = New System.Drawing.Point(0, 166)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(979, 359)
        Me.GroupControl1.TabIndex = 117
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
        Me.ListView1.Size = New System.Drawing.Size(975, 333)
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
        Me.ColumnHeader3.Width = 300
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
        Me.ColumnHeader6.Text = "ต้นทุน/หน่วย"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รวมราคาสุทธิ"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 120
        '
        'frm_Bil_Tranfer_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 623)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Bil_Tranfer_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปิดบิลโอนสินค้าออก"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Shop_ID2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Shop_ID1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Ad_Prd As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Shop_Name2 As TextBox
    Friend WithEvents Txt_Shop_ID2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_2 As ComboBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_1 As ComboBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bil_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Name1 As TextBox
    Friend WithEvents Txt_Shop_ID1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Remark As TextBox
    Private WithEvents Label14 As Label
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Total_Qty As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView2 As ListView
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents Lbl_EM_3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_3 As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Txt_Scan_Barcode As TextBox
    Friend WithEvents Check_Serial_Show As CheckBox
    Friend WithEvents DateTimePicker2_RCV As DateTimePicker
    Friend WithEvents Lbl_DateRCV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Price As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
