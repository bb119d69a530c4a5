<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_contac_ad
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_add = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Orther_contac = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_phone_contac = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Group_con = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_name_last = New System.Windows.Forms.TextBox()
        Me.Btn_Save_ad = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Rows_id = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_alert_permiss = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(886, 25)
        Me.Lbl_Title.TabIndex = 55
        Me.Lbl_Title.Text = "บันทึกข้อมูลการติดต่อ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_add)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txt_Orther_contac)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.txt_phone_contac)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Combo_Group_con)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.txt_name_last)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(19, 37)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(845, 214)
        Me.GroupBox1.TabIndex = 277
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ข้อมูลผู้ติดต่อ"
        '
        'txt_add
        '
        Me.txt_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_add.Location = New System.Drawing.Point(80, 96)
        Me.txt_add.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_add.Multiline = True
        Me.txt_add.Name = "txt_add"
        Me.txt_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_add.Size = New System.Drawing.Size(291, 97)
        Me.txt_add.TabIndex = 291
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(418, 100)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl4.TabIndex = 288
        Me.LabelControl4.Text = "รายละเอียดอื่นๆ :"
        '
        'txt_Orther_contac
        '
        Me.txt_Orther_contac.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Orther_contac.Location = New System.Drawing.Point(520, 96)
        Me.txt_Orther_contac.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Orther_contac.Multiline = True
        Me.txt_Orther_contac.Name = "txt_Orther_contac"
        Me.txt_Orther_contac.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Orther_contac.Size = New System.Drawing.Size(291, 97)
        Me.txt_Orther_contac.TabIndex = 287
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(390, 28)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl3.TabIndex = 286
        Me.LabelControl3.Text = "เบอร์โทร/ข้อมูลติดต่อ :"
        '
        'txt_phone_contac
        '
        Me.txt_phone_contac.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_phone_contac.Location = New System.Drawing.Point(520, 24)
        Me.txt_phone_contac.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_phone_contac.Multiline = True
        Me.txt_phone_contac.Name = "txt_phone_contac"
        Me.txt_phone_contac.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_phone_contac.Size = New System.Drawing.Size(291, 59)
        Me.txt_phone_contac.TabIndex = 285
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(22, 28)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl2.TabIndex = 284
        Me.LabelControl2.Text = "กลุ่มงาน :"
        '
        'Combo_Group_con
        '
        Me.Combo_Group_con.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Group_con.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Group_con.BackColor = System.Drawing.Color.White
        Me.Combo_Group_con.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Group_con.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Group_con.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Group_con.FormattingEnabled = True
        Me.Combo_Group_con.Location = New System.Drawing.Point(80, 23)
        Me.Combo_Group_con.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Group_con.Name = "Combo_Group_con"
        Me.Combo_Group_con.Size = New System.Drawing.Size(291, 27)
        Me.Combo_Group_con.TabIndex = 283
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(41, 101)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl1.TabIndex = 282
        Me.LabelControl1.Text = "ที่อยู่ :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(-1, 62)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl7.TabIndex = 281
        Me.LabelControl7.Text = "ชื่อ-นามสกุล :"
        '
        'txt_name_last
        '
        Me.txt_name_last.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_name_last.Location = New System.Drawing.Point(80, 57)
        Me.txt_name_last.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_name_last.Name = "txt_name_last"
        Me.txt_name_last.Size = New System.Drawing.Size(291, 26)
        Me.txt_name_last.TabIndex = 280
        '
        'Btn_Save_ad
        '
        Me.Btn_Save_ad.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save_ad.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save_ad.Appearance.Options.UseFont = True
        Me.Btn_Save_ad.Appearance.Options.UseForeColor = True
        Me.Btn_Save_ad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save_ad.ImageOptions.Image = My.Resources.Resources.drilldown_16x161
        Me.Btn_Save_ad.Location = New System.Drawing.Point(725, 258)
        Me.Btn_Save_ad.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Save_ad.Name = "Btn_Save_ad"
        Me.Btn_Save_ad.Size = New System.Drawing.Size(104, 34)
        Me.Btn_Save_ad.TabIndex = 276
        Me.Btn_Save_ad.Text = "เพิ่มข้อมูล"
        '
        'Lbl_Rows_id
        '
        Me.Lbl_Rows_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rows_id.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Rows_id.Appearance.Options.UseFont = True
        Me.Lbl_Rows_id.Appearance.Options.UseForeColor = True
        Me.Lbl_Rows_id.Location = New System.Drawing.Point(29, 258)
        Me.Lbl_Rows_id.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_Rows_id.Name = "Lbl_Rows_id"
        Me.Lbl_Rows_id.Size = New System.Drawing.Size(71, 16)
        Me.Lbl_Rows_id.TabIndex = 283
        Me.Lbl_Rows_id.Text = "Lbl_Rows_id"
        Me.Lbl_Rows_id.Visible = False
        '
        'Lbl_alert_permiss
        '
        Me.Lbl_alert_permiss.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_alert_permiss.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_alert_permiss.Appearance.Options.UseFont = True
        Me.Lbl_alert_permiss.Appearance.Options.UseForeColor = True
        Me.Lbl_alert_permiss.Location = New System.Drawing.Point(99, 260)
        Me.Lbl_alert_permiss.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_alert_permiss.Name = "Lbl_alert_permiss"
        Me.Lbl_alert_permiss.Size = New System.Drawing.Size(368, 14)
        Me.Lbl_alert_permiss.TabIndex = 284
        Me.Lbl_alert_permiss.Text = "**การแก้ไข ชื่อ นามสกุล และเบอร์ติดต่อ จำกัดสิทธิ์เฉพาะกรรมการบริหาร**"
        Me.Lbl_alert_permiss.Visible = False
        '
        'frm_contac_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 305)
        Me.Controls.Add(Me.Lbl_alert_permiss)
        Me.Controls.Add(Me.Lbl_Rows_id)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Controls.Add(Me.Btn_Save_ad)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_contac_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บันทึกข้อมูลการติดต่อ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_name_last As TextBox
    Friend WithEvents Btn_Save_ad As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Group_con As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_phone_contac As TextBox
    Friend WithEvents txt_add As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Orther_contac As TextBox
    Friend WithEvents Lbl_Rows_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_alert_permiss As DevExpress.XtraEditors.LabelControl
End Class
