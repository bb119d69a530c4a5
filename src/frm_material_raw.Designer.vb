<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_material_raw
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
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
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_material_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_mat_supplier = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_mat_source = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_material_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_unit = New System.Windows.Forms.TextBox()
        Me.txt_spec_mat = New System.Windows.Forms.TextBox()
        Me.txt_weight_kg = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_width_mm = New System.Windows.Forms.TextBox()
        Me.txt_size = New System.Windows.Forms.TextBox()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_material_id = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_material_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(708, 22)
        Me.Lbl_Title.TabIndex = 125
        Me.Lbl_Title.Text = "จัดการวัตถุดิบต้นทาง"
        '
        'btn_confirm
        '
        Me.btn_confirm.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confirm.Appearance.Options.UseFont = True
        Me.btn_confirm.Appearance.Options.UseForeColor = True
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.apply_32x32
        Me.btn_confirm.Location = New System.Drawing.Point(283, 416)
        Me.btn_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(149, 36)
        Me.btn_confirm.TabIndex = 10
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_material_code)
        Me.GroupBox1.Controls.Add(Me.txt_mat_supplier)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.txt_mat_source)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txt_material_remark)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.txt_unit)
        Me.GroupBox1.Controls.Add(Me.txt_spec_mat)
        Me.GroupBox1.Controls.Add(Me.txt_weight_kg)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txt_width_mm)
        Me.GroupBox1.Controls.Add(Me.txt_size)
        Me.GroupBox1.Controls.Add(Me.txt_name)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 358)
        Me.GroupBox1.TabIndex = 216
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลวัตถุดิบต้นทาง"
        '
        'txt_material_code
        '
        Me.txt_material_code.EditValue = ""
        Me.txt_material_code.Location = New System.Drawing.Point(147, 25)
        Me.txt_material_code.Name = "txt_material_code"
        Me.txt_material_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_material_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_material_code.Properties.Appearance.Options.UseFont = True
        Me.txt_material_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_material_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_material_code.Size = New System.Drawing.Size(461, 24)
        Me.txt_material_code.TabIndex = 277
        '
        'txt_mat_supplier
        '
        Me.txt_mat_supplier.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_mat_supplier.Location = New System.Drawing.Point(145, 271)
        Me.txt_mat_supplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_mat_supplier.Name = "txt_mat_supplier"
        Me.txt_mat_supplier.Size = New System.Drawing.Size(463, 26)
        Me.txt_mat_supplier.TabIndex = 8
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(19, 276)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl9.TabIndex = 234
        Me.LabelControl9.Text = "ผู้ขาย(mat supplier) :"
        '
        'txt_mat_source
        '
        Me.txt_mat_source.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_mat_source.Location = New System.Drawing.Point(145, 240)
        Me.txt_mat_source.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_mat_source.Name = "txt_mat_source"
        Me.txt_mat_source.Size = New System.Drawing.Size(463, 26)
        Me.txt_mat_source.TabIndex = 7
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(24, 245)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl10.TabIndex = 232
        Me.LabelControl10.Text = "ผู้ผลิต(mat source) :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(53, 214)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl7.TabIndex = 231
        Me.LabelControl7.Text = "หน่วยนับ(unit) :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(27, 183)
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
        Me.LabelControl3.Location = New System.Drawing.Point(9, 152)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 229
        Me.LabelControl3.Text = "ความกว้าง(width mm) :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(68, 121)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 228
        Me.LabelControl1.Text = "ขนาด(size) :"
        '
        'txt_material_remark
        '
        Me.txt_material_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_material_remark.Location = New System.Drawing.Point(147, 302)
        Me.txt_material_remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_material_remark.Name = "txt_material_remark"
        Me.txt_material_remark.Size = New System.Drawing.Size(461, 26)
        Me.txt_material_remark.TabIndex = 9
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(80, 307)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl8.TabIndex = 226
        Me.LabelControl8.Text = "หมายเหตุ :"
        '
        'txt_unit
        '
        Me.txt_unit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_unit.Location = New System.Drawing.Point(147, 209)
        Me.txt_unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_unit.Name = "txt_unit"
        Me.txt_unit.Size = New System.Drawing.Size(461, 26)
        Me.txt_unit.TabIndex = 6
        '
        'txt_spec_mat
        '
        Me.txt_spec_mat.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_spec_mat.Location = New System.Drawing.Point(147, 85)
        Me.txt_spec_mat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_spec_mat.Name = "txt_spec_mat"
        Me.txt_spec_mat.Size = New System.Drawing.Size(461, 26)
        Me.txt_spec_mat.TabIndex = 2
        '
        'txt_weight_kg
        '
        Me.txt_weight_kg.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_weight_kg.Location = New System.Drawing.Point(147, 178)
        Me.txt_weight_kg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_weight_kg.Name = "txt_weight_kg"
        Me.txt_weight_kg.Size = New System.Drawing.Size(461, 26)
        Me.txt_weight_kg.TabIndex = 5
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(70, 28)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl5.TabIndex = 218
        Me.LabelControl5.Text = "รหัสวัตถุดิบ :"
        '
        'txt_width_mm
        '
        Me.txt_width_mm.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_width_mm.Location = New System.Drawing.Point(147, 147)
        Me.txt_width_mm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_width_mm.Name = "txt_width_mm"
        Me.txt_width_mm.Size = New System.Drawing.Size(461, 26)
        Me.txt_width_mm.TabIndex = 4
        '
        'txt_size
        '
        Me.txt_size.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_size.Location = New System.Drawing.Point(147, 116)
        Me.txt_size.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_size.Name = "txt_size"
        Me.txt_size.Size = New System.Drawing.Size(461, 26)
        Me.txt_size.TabIndex = 3
        '
        'txt_name
        '
        Me.txt_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_name.Location = New System.Drawing.Point(147, 54)
        Me.txt_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(461, 26)
        Me.txt_name.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(65, 90)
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
        Me.LabelControl4.Location = New System.Drawing.Point(76, 59)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl4.TabIndex = 210
        Me.LabelControl4.Text = "ชื่อวัตถุดิบ :"
        '
        'lbl_material_id
        '
        Me.lbl_material_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_material_id.Appearance.Options.UseFont = True
        Me.lbl_material_id.Location = New System.Drawing.Point(20, 428)
        Me.lbl_material_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_material_id.Name = "lbl_material_id"
        Me.lbl_material_id.Size = New System.Drawing.Size(84, 16)
        Me.lbl_material_id.TabIndex = 220
        Me.lbl_material_id.Text = "lbl_material_id"
        Me.lbl_material_id.Visible = False
        '
        'frm_material_raw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(708, 486)
        Me.Controls.Add(Me.btn_confirm)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Controls.Add(Me.lbl_material_id)
        Me.Name = "frm_material_raw"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการวัตถุดิบต้นทาง"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_material_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents btn_confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txt_weight_kg As TextBox
    Friend WithEvents lbl_material_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_width_mm As TextBox
    Friend WithEvents txt_size As TextBox
    Friend WithEvents txt_name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_spec_mat As TextBox
    Friend WithEvents txt_unit As TextBox
    Friend WithEvents txt_material_remark As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_mat_supplier As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_mat_source As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_material_code As DevExpress.XtraEditors.ButtonEdit
End Class
