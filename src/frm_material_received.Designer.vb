<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_material_received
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.lbl_bill_receiv_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_bill_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_spec_mat = New System.Windows.Forms.TextBox()
        Me.txt_quantity_in = New System.Windows.Forms.TextBox()
        Me.txt_coil_number = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_width_mm = New System.Windows.Forms.TextBox()
        Me.txt_size = New System.Windows.Forms.TextBox()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupCoil_detail = New System.Windows.Forms.GroupBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_material_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_mat_supplier = New System.Windows.Forms.TextBox()
        Me.txt_mat_source = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_bill_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.Combo_location = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txt_supplier_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_supplier_id = New DevExpress.XtraEditors.LabelControl()
        Me.GroupDL = New DevExpress.XtraEditors.GroupControl()
        Me.lbl_material_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_supplier_name = New System.Windows.Forms.TextBox()
        Me.txt_supplier_add = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupNumber = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Invoice_number = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_delivery_number = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Group_location = New System.Windows.Forms.GroupBox()
        Me.GroupCoil_weiqth = New System.Windows.Forms.GroupBox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_pictrue_name = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_size_X = New System.Windows.Forms.ComboBox()
        Me.Combo_size_Y = New System.Windows.Forms.ComboBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.lbl_alert_non_edit = New DevExpress.XtraEditors.LabelControl()
        Me.GroupCoil_detail.SuspendLayout()
        CType(Me.txt_material_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_bill_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_supplier_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupDL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupDL.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupNumber.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Group_location.SuspendLayout()
        Me.GroupCoil_weiqth.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1098, 20)
        Me.Lbl_Title.TabIndex = 126
        Me.Lbl_Title.Text = "รับเข้าวัตถุดิบต้นทาง"
        '
        'btn_confirm
        '
        Me.btn_confirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_confirm.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confirm.Appearance.Options.UseFont = True
        Me.btn_confirm.Appearance.Options.UseForeColor = True
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.ImageOptions.Image = My.Resources.Resources.apply_32x32
        Me.btn_confirm.Location = New System.Drawing.Point(909, 9)
        Me.btn_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(166, 41)
        Me.btn_confirm.TabIndex = 221
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'lbl_bill_receiv_id
        '
        Me.lbl_bill_receiv_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bill_receiv_id.Appearance.Options.UseFont = True
        Me.lbl_bill_receiv_id.Location = New System.Drawing.Point(5, 108)
        Me.lbl_bill_receiv_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_bill_receiv_id.Name = "lbl_bill_receiv_id"
        Me.lbl_bill_receiv_id.Size = New System.Drawing.Size(94, 16)
        Me.lbl_bill_receiv_id.TabIndex = 222
        Me.lbl_bill_receiv_id.Text = "lbl_bill_receiv_id"
        Me.lbl_bill_receiv_id.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(16, 57)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl6.TabIndex = 230
        Me.LabelControl6.Text = "น้ำหนัก(weiqth kg) :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(27, 145)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl3.TabIndex = 229
        Me.LabelControl3.Text = "กว้าง(width mm) :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(58, 115)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 228
        Me.LabelControl1.Text = "ขนาด(size) :"
        '
        'txt_bill_remark
        '
        Me.txt_bill_remark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_bill_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_bill_remark.Location = New System.Drawing.Point(123, 9)
        Me.txt_bill_remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_bill_remark.Name = "txt_bill_remark"
        Me.txt_bill_remark.Size = New System.Drawing.Size(378, 26)
        Me.txt_bill_remark.TabIndex = 227
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(17, 14)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl8.TabIndex = 226
        Me.LabelControl8.Text = "หมายเหตุท้ายบิล :"
        '
        'txt_spec_mat
        '
        Me.txt_spec_mat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_spec_mat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_spec_mat.ForeColor = System.Drawing.Color.Black
        Me.txt_spec_mat.Location = New System.Drawing.Point(135, 80)
        Me.txt_spec_mat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_spec_mat.Name = "txt_spec_mat"
        Me.txt_spec_mat.ReadOnly = True
        Me.txt_spec_mat.Size = New System.Drawing.Size(212, 26)
        Me.txt_spec_mat.TabIndex = 223
        '
        'txt_quantity_in
        '
        Me.txt_quantity_in.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_quantity_in.Location = New System.Drawing.Point(134, 52)
        Me.txt_quantity_in.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_quantity_in.Name = "txt_quantity_in"
        Me.txt_quantity_in.Size = New System.Drawing.Size(211, 26)
        Me.txt_quantity_in.TabIndex = 222
        Me.txt_quantity_in.Text = "0.00"
        '
        'txt_coil_number
        '
        Me.txt_coil_number.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_coil_number.Location = New System.Drawing.Point(134, 18)
        Me.txt_coil_number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_coil_number.Name = "txt_coil_number"
        Me.txt_coil_number.Size = New System.Drawing.Size(211, 26)
        Me.txt_coil_number.TabIndex = 219
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(65, 23)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl5.TabIndex = 218
        Me.LabelControl5.Text = "เลขที่ Coil :"
        '
        'txt_width_mm
        '
        Me.txt_width_mm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_width_mm.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_width_mm.ForeColor = System.Drawing.Color.Black
        Me.txt_width_mm.Location = New System.Drawing.Point(135, 140)
        Me.txt_width_mm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_width_mm.Name = "txt_width_mm"
        Me.txt_width_mm.ReadOnly = True
        Me.txt_width_mm.Size = New System.Drawing.Size(212, 26)
        Me.txt_width_mm.TabIndex = 217
        '
        'txt_size
        '
        Me.txt_size.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_size.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_size.ForeColor = System.Drawing.Color.Black
        Me.txt_size.Location = New System.Drawing.Point(135, 110)
        Me.txt_size.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_size.Name = "txt_size"
        Me.txt_size.ReadOnly = True
        Me.txt_size.Size = New System.Drawing.Size(212, 26)
        Me.txt_size.TabIndex = 215
        '
        'txt_name
        '
        Me.txt_name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_name.ForeColor = System.Drawing.Color.Black
        Me.txt_name.Location = New System.Drawing.Point(135, 50)
        Me.txt_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.ReadOnly = True
        Me.txt_name.Size = New System.Drawing.Size(212, 26)
        Me.txt_name.TabIndex = 211
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(55, 85)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl2.TabIndex = 212
        Me.LabelControl2.Text = "ชื่อมาตรฐาน :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(66, 55)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl4.TabIndex = 210
        Me.LabelControl4.Text = "ชื่อวัตถุดิบ :"
        '
        'GroupCoil_detail
        '
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl16)
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl4)
        Me.GroupCoil_detail.Controls.Add(Me.txt_material_code)
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl18)
        Me.GroupCoil_detail.Controls.Add(Me.txt_mat_supplier)
        Me.GroupCoil_detail.Controls.Add(Me.txt_mat_source)
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl17)
        Me.GroupCoil_detail.Controls.Add(Me.txt_spec_mat)
        Me.GroupCoil_detail.Controls.Add(Me.txt_width_mm)
        Me.GroupCoil_detail.Controls.Add(Me.txt_size)
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl3)
        Me.GroupCoil_detail.Controls.Add(Me.txt_name)
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl2)
        Me.GroupCoil_detail.Controls.Add(Me.LabelControl1)
        Me.GroupCoil_detail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCoil_detail.Location = New System.Drawing.Point(20, 26)
        Me.GroupCoil_detail.Name = "GroupCoil_detail"
        Me.GroupCoil_detail.Size = New System.Drawing.Size(358, 240)
        Me.GroupCoil_detail.TabIndex = 225
        Me.GroupCoil_detail.TabStop = False
        Me.GroupCoil_detail.Text = "ข้อมูลประจำตัววัตถุดิบ"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(9, 205)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl16.TabIndex = 276
        Me.LabelControl16.Text = "ผู้ขาย(mat supplier) :"
        '
        'txt_material_code
        '
        Me.txt_material_code.EditValue = ""
        Me.txt_material_code.Location = New System.Drawing.Point(135, 22)
        Me.txt_material_code.Name = "txt_material_code"
        Me.txt_material_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_material_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_material_code.Properties.Appearance.Options.UseFont = True
        Me.txt_material_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_material_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_material_code.Size = New System.Drawing.Size(212, 24)
        Me.txt_material_code.TabIndex = 273
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(60, 25)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl18.TabIndex = 272
        Me.LabelControl18.Text = "รหัสวัตถุดิบ :"
        '
        'txt_mat_supplier
        '
        Me.txt_mat_supplier.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_mat_supplier.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_mat_supplier.ForeColor = System.Drawing.Color.Black
        Me.txt_mat_supplier.Location = New System.Drawing.Point(135, 200)
        Me.txt_mat_supplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_mat_supplier.Name = "txt_mat_supplier"
        Me.txt_mat_supplier.ReadOnly = True
        Me.txt_mat_supplier.Size = New System.Drawing.Size(212, 26)
        Me.txt_mat_supplier.TabIndex = 277
        '
        'txt_mat_source
        '
        Me.txt_mat_source.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_mat_source.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_mat_source.ForeColor = System.Drawing.Color.Black
        Me.txt_mat_source.Location = New System.Drawing.Point(135, 170)
        Me.txt_mat_source.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_mat_source.Name = "txt_mat_source"
        Me.txt_mat_source.ReadOnly = True
        Me.txt_mat_source.Size = New System.Drawing.Size(212, 26)
        Me.txt_mat_source.TabIndex = 279
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(14, 175)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl17.TabIndex = 278
        Me.LabelControl17.Text = "ผู้ผลิต(mat source) :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(60, 21)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl9.TabIndex = 273
        Me.LabelControl9.Text = "สถานที่เก็บ :"
        '
        'txt_bill_number
        '
        Me.txt_bill_number.EditValue = ""
        Me.txt_bill_number.Location = New System.Drawing.Point(154, 28)
        Me.txt_bill_number.Name = "txt_bill_number"
        Me.txt_bill_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_bill_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_bill_number.Properties.Appearance.Options.UseFont = True
        Me.txt_bill_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_bill_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_bill_number.Size = New System.Drawing.Size(212, 24)
        Me.txt_bill_number.TabIndex = 267
        '
        'Combo_location
        '
        Me.Combo_location.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_location.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_location.BackColor = System.Drawing.Color.White
        Me.Combo_location.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_location.ForeColor = System.Drawing.Color.Black
        Me.Combo_location.FormattingEnabled = True
        Me.Combo_location.Location = New System.Drawing.Point(134, 16)
        Me.Combo_location.Name = "Combo_location"
        Me.Combo_location.Size = New System.Drawing.Size(212, 26)
        Me.Combo_location.TabIndex = 272
        Me.Combo_location.Text = "Warehouse1"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(64, 33)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl12.TabIndex = 266
        Me.LabelControl12.Text = "เลขที่ใบรับเข้า :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(84, 65)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl11.TabIndex = 268
        Me.LabelControl11.Text = "วันที่รับเข้า :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(154, 58)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(212, 26)
        Me.DateTimePicker1.TabIndex = 269
        '
        'txt_supplier_code
        '
        Me.txt_supplier_code.EditValue = ""
        Me.txt_supplier_code.Location = New System.Drawing.Point(130, 29)
        Me.txt_supplier_code.Name = "txt_supplier_code"
        Me.txt_supplier_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_supplier_code.Properties.Appearance.Options.UseFont = True
        Me.txt_supplier_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_supplier_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_supplier_code.Size = New System.Drawing.Size(175, 24)
        Me.txt_supplier_code.TabIndex = 271
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(42, 33)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl10.TabIndex = 270
        Me.LabelControl10.Text = "รหัสผู้จำหน่าย :"
        '
        'lbl_supplier_id
        '
        Me.lbl_supplier_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_supplier_id.Appearance.Options.UseFont = True
        Me.lbl_supplier_id.Location = New System.Drawing.Point(5, 84)
        Me.lbl_supplier_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_supplier_id.Name = "lbl_supplier_id"
        Me.lbl_supplier_id.Size = New System.Drawing.Size(82, 16)
        Me.lbl_supplier_id.TabIndex = 227
        Me.lbl_supplier_id.Text = "lbl_supplier_id"
        Me.lbl_supplier_id.Visible = False
        '
        'GroupDL
        '
        Me.GroupDL.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDL.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupDL.AppearanceCaption.Options.UseFont = True
        Me.GroupDL.AppearanceCaption.Options.UseForeColor = True
        Me.GroupDL.CaptionImageOptions.Image = My.Resources.Resources.newitem_16x16
        Me.GroupDL.Controls.Add(Me.lbl_material_id)
        Me.GroupDL.Controls.Add(Me.LabelControl13)
        Me.GroupDL.Controls.Add(Me.txt_supplier_name)
        Me.GroupDL.Controls.Add(Me.txt_supplier_add)
        Me.GroupDL.Controls.Add(Me.txt_supplier_code)
        Me.GroupDL.Controls.Add(Me.LabelControl10)
        Me.GroupDL.Controls.Add(Me.lbl_supplier_id)
        Me.GroupDL.Controls.Add(Me.lbl_bill_receiv_id)
        Me.GroupDL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupDL.Location = New System.Drawing.Point(2, 2)
        Me.GroupDL.Name = "GroupDL"
        Me.GroupDL.Size = New System.Drawing.Size(707, 159)
        Me.GroupDL.TabIndex = 269
        Me.GroupDL.Text = " 1. ข้อมูลผู้จำหน่าย"
        '
        'lbl_material_id
        '
        Me.lbl_material_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_material_id.Appearance.Options.UseFont = True
        Me.lbl_material_id.Location = New System.Drawing.Point(5, 130)
        Me.lbl_material_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_material_id.Name = "lbl_material_id"
        Me.lbl_material_id.Size = New System.Drawing.Size(84, 16)
        Me.lbl_material_id.TabIndex = 280
        Me.lbl_material_id.Text = "lbl_material_id"
        Me.lbl_material_id.Visible = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(90, 63)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl13.TabIndex = 272
        Me.LabelControl13.Text = "ที่อยู่ :"
        '
        'txt_supplier_name
        '
        Me.txt_supplier_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_supplier_name.BackColor = System.Drawing.Color.White
        Me.txt_supplier_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_name.Location = New System.Drawing.Point(311, 28)
        Me.txt_supplier_name.Multiline = True
        Me.txt_supplier_name.Name = "txt_supplier_name"
        Me.txt_supplier_name.ReadOnly = True
        Me.txt_supplier_name.Size = New System.Drawing.Size(390, 25)
        Me.txt_supplier_name.TabIndex = 267
        '
        'txt_supplier_add
        '
        Me.txt_supplier_add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_supplier_add.BackColor = System.Drawing.Color.White
        Me.txt_supplier_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_supplier_add.Location = New System.Drawing.Point(130, 59)
        Me.txt_supplier_add.Multiline = True
        Me.txt_supplier_add.Name = "txt_supplier_add"
        Me.txt_supplier_add.ReadOnly = True
        Me.txt_supplier_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_supplier_add.Size = New System.Drawing.Size(571, 86)
        Me.txt_supplier_add.TabIndex = 268
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupDL)
        Me.PanelControl1.Controls.Add(Me.GroupNumber)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1098, 163)
        Me.PanelControl1.TabIndex = 270
        '
        'GroupNumber
        '
        Me.GroupNumber.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupNumber.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupNumber.AppearanceCaption.Options.UseFont = True
        Me.GroupNumber.AppearanceCaption.Options.UseForeColor = True
        Me.GroupNumber.CaptionImageOptions.Image = My.Resources.Resources.gotopreviousheaderfooter_16x16
        Me.GroupNumber.Controls.Add(Me.txt_Invoice_number)
        Me.GroupNumber.Controls.Add(Me.LabelControl15)
        Me.GroupNumber.Controls.Add(Me.txt_delivery_number)
        Me.GroupNumber.Controls.Add(Me.LabelControl14)
        Me.GroupNumber.Controls.Add(Me.txt_bill_number)
        Me.GroupNumber.Controls.Add(Me.DateTimePicker1)
        Me.GroupNumber.Controls.Add(Me.LabelControl11)
        Me.GroupNumber.Controls.Add(Me.LabelControl12)
        Me.GroupNumber.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupNumber.Location = New System.Drawing.Point(709, 2)
        Me.GroupNumber.Name = "GroupNumber"
        Me.GroupNumber.Size = New System.Drawing.Size(387, 159)
        Me.GroupNumber.TabIndex = 270
        Me.GroupNumber.Text = " 2. ข้อมูลใบรับเข้า"
        '
        'txt_Invoice_number
        '
        Me.txt_Invoice_number.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Invoice_number.Location = New System.Drawing.Point(154, 120)
        Me.txt_Invoice_number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Invoice_number.Name = "txt_Invoice_number"
        Me.txt_Invoice_number.Size = New System.Drawing.Size(212, 26)
        Me.txt_Invoice_number.TabIndex = 277
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(42, 127)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl15.TabIndex = 276
        Me.LabelControl15.Text = "เลขที่ใบกำกับภาษี :"
        '
        'txt_delivery_number
        '
        Me.txt_delivery_number.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_delivery_number.Location = New System.Drawing.Point(154, 89)
        Me.txt_delivery_number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_delivery_number.Name = "txt_delivery_number"
        Me.txt_delivery_number.Size = New System.Drawing.Size(212, 26)
        Me.txt_delivery_number.TabIndex = 275
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(52, 96)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl14.TabIndex = 274
        Me.LabelControl14.Text = "เลขที่ใบส่งสินค้า :"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.verticalaxistitles_16x16
        Me.GroupControl3.Controls.Add(Me.Group_location)
        Me.GroupControl3.Controls.Add(Me.GroupCoil_weiqth)
        Me.GroupControl3.Controls.Add(Me.GroupCoil_detail)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3.Location = New System.Drawing.Point(709, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(387, 445)
        Me.GroupControl3.TabIndex = 271
        Me.GroupControl3.Text = " 4. รายละเอียด Tag ข้าง Coil"
        '
        'Group_location
        '
        Me.Group_location.Controls.Add(Me.Combo_location)
        Me.Group_location.Controls.Add(Me.LabelControl9)
        Me.Group_location.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_location.Location = New System.Drawing.Point(20, 367)
        Me.Group_location.Name = "Group_location"
        Me.Group_location.Size = New System.Drawing.Size(358, 61)
        Me.Group_location.TabIndex = 275
        Me.Group_location.TabStop = False
        Me.Group_location.Text = "สถานที่เก็บ"
        '
        'GroupCoil_weiqth
        '
        Me.GroupCoil_weiqth.Controls.Add(Me.txt_coil_number)
        Me.GroupCoil_weiqth.Controls.Add(Me.LabelControl5)
        Me.GroupCoil_weiqth.Controls.Add(Me.txt_quantity_in)
        Me.GroupCoil_weiqth.Controls.Add(Me.LabelControl6)
        Me.GroupCoil_weiqth.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCoil_weiqth.Location = New System.Drawing.Point(21, 272)
        Me.GroupCoil_weiqth.Name = "GroupCoil_weiqth"
        Me.GroupCoil_weiqth.Size = New System.Drawing.Size(357, 89)
        Me.GroupCoil_weiqth.TabIndex = 274
        Me.GroupCoil_weiqth.TabStop = False
        Me.GroupCoil_weiqth.Text = "กรุณาระบุค่า"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Image = My.Resources.Resources.image_16x16
        Me.GroupControl4.Controls.Add(Me.SplitContainerControl1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(707, 445)
        Me.GroupControl4.TabIndex = 272
        Me.GroupControl4.Text = " 3. ภาพใบ Certificate"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(703, 420)
        Me.SplitContainerControl1.SplitterPosition = 535
        Me.SplitContainerControl1.TabIndex = 44
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(535, 420)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupBox2.Controls.Add(Me.btn_Del_Pic)
        Me.GroupBox2.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(162, 420)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "เลือกรูปภาพ"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelControl7)
        Me.GroupBox4.Controls.Add(Me.lbl_pictrue_name)
        Me.GroupBox4.Controls.Add(Me.Combo_size_X)
        Me.GroupBox4.Controls.Add(Me.Combo_size_Y)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(136, 127)
        Me.GroupBox4.TabIndex = 282
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ชื่อและขนาดภาพ"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(91, 65)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl7.TabIndex = 282
        Me.LabelControl7.Text = "x"
        '
        'lbl_pictrue_name
        '
        Me.lbl_pictrue_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pictrue_name.Appearance.Options.UseFont = True
        Me.lbl_pictrue_name.Location = New System.Drawing.Point(6, 22)
        Me.lbl_pictrue_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_pictrue_name.Name = "lbl_pictrue_name"
        Me.lbl_pictrue_name.Size = New System.Drawing.Size(12, 16)
        Me.lbl_pictrue_name.TabIndex = 281
        Me.lbl_pictrue_name.Text = "..."
        '
        'Combo_size_X
        '
        Me.Combo_size_X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_size_X.FormattingEnabled = True
        Me.Combo_size_X.Items.AddRange(New Object() {"500", "800", "1000"})
        Me.Combo_size_X.Location = New System.Drawing.Point(28, 50)
        Me.Combo_size_X.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_size_X.Name = "Combo_size_X"
        Me.Combo_size_X.Size = New System.Drawing.Size(57, 21)
        Me.Combo_size_X.TabIndex = 50
        Me.Combo_size_X.Text = "800"
        '
        'Combo_size_Y
        '
        Me.Combo_size_Y.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_size_Y.FormattingEnabled = True
        Me.Combo_size_Y.Items.AddRange(New Object() {"500", "800", "1000"})
        Me.Combo_size_Y.Location = New System.Drawing.Point(28, 79)
        Me.Combo_size_Y.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_size_Y.Name = "Combo_size_Y"
        Me.Combo_size_Y.Size = New System.Drawing.Size(57, 21)
        Me.Combo_size_Y.TabIndex = 51
        Me.Combo_size_Y.Text = "800"
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.ImageOptions.Image = My.Resources.Resources.importimage_16x16
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(23, 110)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(81, 25)
        Me.btn_Sen_Pic.TabIndex = 45
        Me.btn_Sen_Pic.Text = "ส่งออก"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_Del_Pic.Location = New System.Drawing.Point(23, 73)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(81, 25)
        Me.btn_Del_Pic.TabIndex = 44
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.ImageOptions.Image = My.Resources.Resources.image_16x16
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(23, 40)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(81, 25)
        Me.btn_Selec_Pic.TabIndex = 43
        Me.btn_Selec_Pic.Text = "เลือก"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 183)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1098, 449)
        Me.PanelControl2.TabIndex = 42
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.lbl_alert_non_edit)
        Me.PanelControl3.Controls.Add(Me.txt_bill_remark)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.btn_confirm)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 632)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1098, 61)
        Me.PanelControl3.TabIndex = 273
        '
        'lbl_alert_non_edit
        '
        Me.lbl_alert_non_edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_alert_non_edit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lbl_alert_non_edit.Appearance.Options.UseFont = True
        Me.lbl_alert_non_edit.Appearance.Options.UseForeColor = True
        Me.lbl_alert_non_edit.Location = New System.Drawing.Point(507, 16)
        Me.lbl_alert_non_edit.Name = "lbl_alert_non_edit"
        Me.lbl_alert_non_edit.Size = New System.Drawing.Size(396, 14)
        Me.lbl_alert_non_edit.TabIndex = 274
        Me.lbl_alert_non_edit.Text = "**เลขที่ Coil ที่ถูกนำไปตัดแบ่งแล้วสามารถแก้ไขหมายเหตุและรูปภาพได้เท่านั้น**"
        '
        'frm_material_received
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 693)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_material_received"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รับเข้าวัตถุดิบต้นทาง"
        Me.GroupCoil_detail.ResumeLayout(False)
        Me.GroupCoil_detail.PerformLayout()
        CType(Me.txt_material_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_bill_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_supplier_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupDL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupDL.ResumeLayout(False)
        Me.GroupDL.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupNumber.ResumeLayout(False)
        Me.GroupNumber.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Group_location.ResumeLayout(False)
        Me.Group_location.PerformLayout()
        Me.GroupCoil_weiqth.ResumeLayout(False)
        Me.GroupCoil_weiqth.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents btn_confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbl_bill_receiv_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_bill_remark As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_spec_mat As TextBox
    Friend WithEvents txt_quantity_in As TextBox
    Friend WithEvents txt_coil_number As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_width_mm As TextBox
    Friend WithEvents txt_size As TextBox
    Friend WithEvents txt_name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupCoil_detail As GroupBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_location As ComboBox
    Friend WithEvents txt_supplier_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_bill_number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_supplier_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupDL As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_supplier_add As TextBox
    Friend WithEvents txt_supplier_name As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupNumber As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Invoice_number As TextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_delivery_number As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_mat_source As TextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_mat_supplier As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_material_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupCoil_weiqth As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Combo_size_X As ComboBox
    Friend WithEvents Combo_size_Y As ComboBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents lbl_material_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_pictrue_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_alert_non_edit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Group_location As GroupBox
End Class
