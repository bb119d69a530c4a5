<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_User_editNamePermission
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
        Me.btn_edit = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Combo_New_permiss_catgory = New System.Windows.Forms.ComboBox()
        Me.Txt_New_permiss_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Old_permiss_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Old_permiss_catgory = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_permiss_code = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btn_ad = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Combo_ad_permiss_catgory = New System.Windows.Forms.ComboBox()
        Me.Txt_ad_permiss_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckBox_priority = New System.Windows.Forms.CheckBox()
        Me.CheckBox_priority_edit = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(798, 20)
        Me.Lbl_Title.TabIndex = 57
        Me.Lbl_Title.Text = "จัดการชื่อเมนูสิทธิ์"
        '
        'btn_edit
        '
        Me.btn_edit.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_edit.Appearance.Options.UseFont = True
        Me.btn_edit.Appearance.Options.UseForeColor = True
        Me.btn_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit.ImageOptions.Image = My.Resources.Resources.convert_32x32
        Me.btn_edit.Location = New System.Drawing.Point(576, 178)
        Me.btn_edit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(176, 35)
        Me.btn_edit.TabIndex = 203
        Me.btn_edit.Text = "เปลี่ยนแปลงข้อมูล"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Combo_New_permiss_catgory)
        Me.GroupBox2.Controls.Add(Me.Txt_New_permiss_Name)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(14, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(759, 71)
        Me.GroupBox2.TabIndex = 202
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. ข้อมูลใหม่"
        '
        'Combo_New_permiss_catgory
        '
        Me.Combo_New_permiss_catgory.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_New_permiss_catgory.FormattingEnabled = True
        Me.Combo_New_permiss_catgory.Location = New System.Drawing.Point(84, 26)
        Me.Combo_New_permiss_catgory.Name = "Combo_New_permiss_catgory"
        Me.Combo_New_permiss_catgory.Size = New System.Drawing.Size(201, 26)
        Me.Combo_New_permiss_catgory.TabIndex = 204
        '
        'Txt_New_permiss_Name
        '
        Me.Txt_New_permiss_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_New_permiss_Name.Location = New System.Drawing.Point(403, 26)
        Me.Txt_New_permiss_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_New_permiss_Name.Name = "Txt_New_permiss_Name"
        Me.Txt_New_permiss_Name.Size = New System.Drawing.Size(335, 26)
        Me.Txt_New_permiss_Name.TabIndex = 177
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(305, 33)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl3.TabIndex = 176
        Me.LabelControl3.Text = "ชื่อเมนู/ชื่อสิทธิ์"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(32, 31)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 174
        Me.LabelControl1.Text = "หมวดหมู่"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Old_permiss_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Old_permiss_catgory)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.lbl_permiss_code)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(759, 67)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลเดิม"
        '
        'Txt_Old_permiss_Name
        '
        Me.Txt_Old_permiss_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Old_permiss_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Old_permiss_Name.Location = New System.Drawing.Point(403, 21)
        Me.Txt_Old_permiss_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Old_permiss_Name.Name = "Txt_Old_permiss_Name"
        Me.Txt_Old_permiss_Name.ReadOnly = True
        Me.Txt_Old_permiss_Name.Size = New System.Drawing.Size(335, 26)
        Me.Txt_Old_permiss_Name.TabIndex = 175
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(305, 26)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl2.TabIndex = 174
        Me.LabelControl2.Text = "ชื่อเมนู/ชื่อสิทธิ์"
        '
        'Txt_Old_permiss_catgory
        '
        Me.Txt_Old_permiss_catgory.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Old_permiss_catgory.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Old_permiss_catgory.Location = New System.Drawing.Point(84, 21)
        Me.Txt_Old_permiss_catgory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Old_permiss_catgory.Name = "Txt_Old_permiss_catgory"
        Me.Txt_Old_permiss_catgory.ReadOnly = True
        Me.Txt_Old_permiss_catgory.Size = New System.Drawing.Size(201, 26)
        Me.Txt_Old_permiss_catgory.TabIndex = 173
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(32, 26)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl12.TabIndex = 172
        Me.LabelControl12.Text = "หมวดหมู่"
        '
        'lbl_permiss_code
        '
        Me.lbl_permiss_code.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_permiss_code.Appearance.Options.UseFont = True
        Me.lbl_permiss_code.Location = New System.Drawing.Point(403, 48)
        Me.lbl_permiss_code.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_permiss_code.Name = "lbl_permiss_code"
        Me.lbl_permiss_code.Size = New System.Drawing.Size(71, 14)
        Me.lbl_permiss_code.TabIndex = 204
        Me.lbl_permiss_code.Text = "permiss code"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 20)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(798, 267)
        Me.XtraTabControl1.TabIndex = 204
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.CheckBox_priority)
        Me.XtraTabPage1.Controls.Add(Me.btn_ad)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(790, 234)
        Me.XtraTabPage1.Text = "1. เพิ่มรายชื่อสิทธิ์"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CheckBox_priority_edit)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Controls.Add(Me.btn_edit)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(790, 234)
        Me.XtraTabPage2.Text = "2. แก้ไขรายชื่อสิทธิ์"
        '
        'btn_ad
        '
        Me.btn_ad.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad.Appearance.Options.UseFont = True
        Me.btn_ad.Appearance.Options.UseForeColor = True
        Me.btn_ad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ad.ImageOptions.Image = My.Resources.Resources.drilldown_16x16
        Me.btn_ad.Location = New System.Drawing.Point(602, 132)
        Me.btn_ad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_ad.Name = "btn_ad"
        Me.btn_ad.Size = New System.Drawing.Size(144, 35)
        Me.btn_ad.TabIndex = 205
        Me.btn_ad.Text = "เพิ่มรายชื่อสิทธิ์"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Combo_ad_permiss_catgory)
        Me.GroupBox3.Controls.Add(Me.Txt_ad_permiss_Name)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.LabelControl5)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(759, 71)
        Me.GroupBox3.TabIndex = 204
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "1. เพิ่มรายชื่อสิทธิ์ใหม่"
        '
        'Combo_ad_permiss_catgory
        '
        Me.Combo_ad_permiss_catgory.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_ad_permiss_catgory.FormattingEnabled = True
        Me.Combo_ad_permiss_catgory.Location = New System.Drawing.Point(68, 26)
        Me.Combo_ad_permiss_catgory.Name = "Combo_ad_permiss_catgory"
        Me.Combo_ad_permiss_catgory.Size = New System.Drawing.Size(217, 26)
        Me.Combo_ad_permiss_catgory.TabIndex = 204
        '
        'Txt_ad_permiss_Name
        '
        Me.Txt_ad_permiss_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ad_permiss_Name.Location = New System.Drawing.Point(403, 26)
        Me.Txt_ad_permiss_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_ad_permiss_Name.Name = "Txt_ad_permiss_Name"
        Me.Txt_ad_permiss_Name.Size = New System.Drawing.Size(335, 26)
        Me.Txt_ad_permiss_Name.TabIndex = 177
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(305, 33)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl4.TabIndex = 176
        Me.LabelControl4.Text = "ชื่อเมนู/ชื่อสิทธิ์"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(16, 31)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl5.TabIndex = 174
        Me.LabelControl5.Text = "หมวดหมู่"
        '
        'CheckBox_priority
        '
        Me.CheckBox_priority.AutoSize = True
        Me.CheckBox_priority.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_priority.Location = New System.Drawing.Point(76, 98)
        Me.CheckBox_priority.Name = "CheckBox_priority"
        Me.CheckBox_priority.Size = New System.Drawing.Size(267, 20)
        Me.CheckBox_priority.TabIndex = 206
        Me.CheckBox_priority.Text = "มีความสำคัญเฉพาะบางยูเชอร์(ข้อความสีแดง)"
        Me.CheckBox_priority.UseVisualStyleBackColor = True
        '
        'CheckBox_priority_edit
        '
        Me.CheckBox_priority_edit.AutoSize = True
        Me.CheckBox_priority_edit.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_priority_edit.Location = New System.Drawing.Point(98, 163)
        Me.CheckBox_priority_edit.Name = "CheckBox_priority_edit"
        Me.CheckBox_priority_edit.Size = New System.Drawing.Size(267, 20)
        Me.CheckBox_priority_edit.TabIndex = 207
        Me.CheckBox_priority_edit.Text = "มีความสำคัญเฉพาะบางยูเชอร์(ข้อความสีแดง)"
        Me.CheckBox_priority_edit.UseVisualStyleBackColor = True
        '
        'frm_User_editNamePermission
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 296)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_User_editNamePermission"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปลี่ยนชื่อเมนู"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents btn_edit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Txt_New_permiss_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Old_permiss_Name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Old_permiss_catgory As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_New_permiss_catgory As ComboBox
    Friend WithEvents lbl_permiss_code As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btn_ad As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Combo_ad_permiss_catgory As ComboBox
    Friend WithEvents Txt_ad_permiss_Name As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckBox_priority As CheckBox
    Friend WithEvents CheckBox_priority_edit As CheckBox
End Class
