<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_product_ad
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_grade_pipe = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_product_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.Combo_location = New System.Windows.Forms.ComboBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_group_name = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_product_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_unit = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_weight_kg = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_size = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_product_id = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_product_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(617, 20)
        Me.Lbl_Title.TabIndex = 127
        Me.Lbl_Title.Text = "จัดการสินค้า"
        '
        'btn_confirm
        '
        Me.btn_confirm.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confirm.Appearance.Options.UseFont = True
        Me.btn_confirm.Appearance.Options.UseForeColor = True
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.ImageOptions.Image = My.Resources.Resources.apply_32x32
        Me.btn_confirm.Location = New System.Drawing.Point(242, 326)
        Me.btn_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(149, 36)
        Me.btn_confirm.TabIndex = 9
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_grade_pipe)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.txt_product_code)
        Me.GroupBox1.Controls.Add(Me.Combo_location)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.Combo_group_name)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.txt_product_remark)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.txt_unit)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.txt_weight_kg)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txt_size)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txt_name)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(592, 293)
        Me.GroupBox1.TabIndex = 224
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลสินค้า"
        '
        'txt_grade_pipe
        '
        Me.txt_grade_pipe.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_grade_pipe.Location = New System.Drawing.Point(136, 164)
        Me.txt_grade_pipe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_grade_pipe.Name = "txt_grade_pipe"
        Me.txt_grade_pipe.Size = New System.Drawing.Size(443, 26)
        Me.txt_grade_pipe.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(30, 169)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl3.TabIndex = 283
        Me.LabelControl3.Text = "เกรดท่อ(Grade) :"
        '
        'txt_product_code
        '
        Me.txt_product_code.EditValue = ""
        Me.txt_product_code.Location = New System.Drawing.Point(136, 16)
        Me.txt_product_code.Name = "txt_product_code"
        Me.txt_product_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_product_code.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_product_code.Properties.Appearance.Options.UseFont = True
        Me.txt_product_code.Properties.Appearance.Options.UseForeColor = True
        Me.txt_product_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_product_code.Size = New System.Drawing.Size(443, 24)
        Me.txt_product_code.TabIndex = 281
        '
        'Combo_location
        '
        Me.Combo_location.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_location.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_location.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_location.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_location.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_location.ForeColor = System.Drawing.Color.Black
        Me.Combo_location.FormattingEnabled = True
        Me.Combo_location.Location = New System.Drawing.Point(136, 224)
        Me.Combo_location.Name = "Combo_location"
        Me.Combo_location.Size = New System.Drawing.Size(443, 26)
        Me.Combo_location.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(28, 229)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl9.TabIndex = 280
        Me.LabelControl9.Text = "สถานที่เก็บสินค้า :"
        '
        'Combo_group_name
        '
        Me.Combo_group_name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_group_name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_group_name.BackColor = System.Drawing.Color.White
        Me.Combo_group_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_group_name.ForeColor = System.Drawing.Color.Black
        Me.Combo_group_name.FormattingEnabled = True
        Me.Combo_group_name.Location = New System.Drawing.Point(136, 74)
        Me.Combo_group_name.Name = "Combo_group_name"
        Me.Combo_group_name.Size = New System.Drawing.Size(443, 26)
        Me.Combo_group_name.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(42, 79)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl2.TabIndex = 228
        Me.LabelControl2.Text = "กลุ่ม/หมวดหมู่ :"
        '
        'txt_product_remark
        '
        Me.txt_product_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_product_remark.Location = New System.Drawing.Point(136, 254)
        Me.txt_product_remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_product_remark.Name = "txt_product_remark"
        Me.txt_product_remark.Size = New System.Drawing.Size(443, 26)
        Me.txt_product_remark.TabIndex = 8
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(67, 259)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl8.TabIndex = 226
        Me.LabelControl8.Text = "หมายเหตุ :"
        '
        'txt_unit
        '
        Me.txt_unit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_unit.Location = New System.Drawing.Point(136, 194)
        Me.txt_unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_unit.Name = "txt_unit"
        Me.txt_unit.Size = New System.Drawing.Size(443, 26)
        Me.txt_unit.TabIndex = 6
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(40, 199)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl7.TabIndex = 224
        Me.LabelControl7.Text = "หน่วยนับ(unit) :"
        '
        'txt_weight_kg
        '
        Me.txt_weight_kg.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_weight_kg.Location = New System.Drawing.Point(136, 134)
        Me.txt_weight_kg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_weight_kg.Name = "txt_weight_kg"
        Me.txt_weight_kg.Size = New System.Drawing.Size(443, 26)
        Me.txt_weight_kg.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(14, 139)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl6.TabIndex = 221
        Me.LabelControl6.Text = "น้ำหนัก(weiqth kg) :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(65, 19)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl5.TabIndex = 218
        Me.LabelControl5.Text = "รหัสสินค้า :"
        '
        'txt_size
        '
        Me.txt_size.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_size.Location = New System.Drawing.Point(136, 104)
        Me.txt_size.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_size.Name = "txt_size"
        Me.txt_size.Size = New System.Drawing.Size(443, 26)
        Me.txt_size.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(55, 109)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 214
        Me.LabelControl1.Text = "ขนาด(size) :"
        '
        'txt_name
        '
        Me.txt_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_name.Location = New System.Drawing.Point(136, 44)
        Me.txt_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(443, 26)
        Me.txt_name.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(71, 49)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl4.TabIndex = 210
        Me.LabelControl4.Text = "ชื่อสินค้า :"
        '
        'lbl_product_id
        '
        Me.lbl_product_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_product_id.Appearance.Options.UseFont = True
        Me.lbl_product_id.Location = New System.Drawing.Point(58, 338)
        Me.lbl_product_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_product_id.Name = "lbl_product_id"
        Me.lbl_product_id.Size = New System.Drawing.Size(80, 16)
        Me.lbl_product_id.TabIndex = 226
        Me.lbl_product_id.Text = "lbl_product_id"
        Me.lbl_product_id.Visible = False
        '
        'frm_product_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 376)
        Me.Controls.Add(Me.btn_confirm)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbl_product_id)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_product_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการสินค้า"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_product_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_product_remark As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_unit As TextBox
    Friend WithEvents txt_weight_kg As TextBox
    Friend WithEvents txt_size As TextBox
    Friend WithEvents txt_name As TextBox
    Friend WithEvents lbl_product_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_group_name As ComboBox
    Friend WithEvents Combo_location As ComboBox
    Friend WithEvents txt_product_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_grade_pipe As TextBox
End Class
