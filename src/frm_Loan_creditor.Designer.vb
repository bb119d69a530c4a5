<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Loan_creditor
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_interest_rate = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_phone = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_code = New DevExpress.XtraEditors.ButtonEdit()
        Me.CheckEdit_on_off = New DevExpress.XtraEditors.CheckEdit()
        Me.btn_Confrim = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_add = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_creditor_name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_creditor_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_on_off.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(750, 23)
        Me.Lbl_Title.TabIndex = 57
        Me.Lbl_Title.Text = "จัดการข้อมูลเจ้าหนี้"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txt_interest_rate)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txt_creditor_remark)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_creditor_phone)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txt_creditor_code)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_on_off)
        Me.GroupControl1.Controls.Add(Me.btn_Confrim)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_creditor_add)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.txt_creditor_name)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 23)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(750, 371)
        Me.GroupControl1.TabIndex = 58
        Me.GroupControl1.Text = "ข้อมูลเจ้าหนี้"
        '
        'txt_interest_rate
        '
        Me.txt_interest_rate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_interest_rate.Location = New System.Drawing.Point(133, 256)
        Me.txt_interest_rate.Name = "txt_interest_rate"
        Me.txt_interest_rate.Size = New System.Drawing.Size(591, 26)
        Me.txt_interest_rate.TabIndex = 5
        Me.txt_interest_rate.Text = "0.00"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(31, 261)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl5.TabIndex = 359
        Me.LabelControl5.Text = "อัตราดอกเบี้ย/ปี :"
        '
        'txt_creditor_remark
        '
        Me.txt_creditor_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_remark.Location = New System.Drawing.Point(133, 288)
        Me.txt_creditor_remark.Name = "txt_creditor_remark"
        Me.txt_creditor_remark.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_remark.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(76, 293)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl4.TabIndex = 357
        Me.LabelControl4.Text = "หมายเตุ :"
        '
        'txt_creditor_phone
        '
        Me.txt_creditor_phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_phone.Location = New System.Drawing.Point(133, 224)
        Me.txt_creditor_phone.Name = "txt_creditor_phone"
        Me.txt_creditor_phone.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_phone.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(69, 229)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl3.TabIndex = 355
        Me.LabelControl3.Text = "เบอร์โทร :"
        '
        'txt_creditor_code
        '
        Me.txt_creditor_code.Location = New System.Drawing.Point(133, 37)
        Me.txt_creditor_code.Name = "txt_creditor_code"
        Me.txt_creditor_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_code.Properties.Appearance.Options.UseFont = True
        Me.txt_creditor_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_creditor_code.Size = New System.Drawing.Size(160, 24)
        Me.txt_creditor_code.TabIndex = 1
        '
        'CheckEdit_on_off
        '
        Me.CheckEdit_on_off.Location = New System.Drawing.Point(133, 321)
        Me.CheckEdit_on_off.Name = "CheckEdit_on_off"
        Me.CheckEdit_on_off.Properties.Caption = "เปิด/ปิด"
        Me.CheckEdit_on_off.Size = New System.Drawing.Size(136, 20)
        Me.CheckEdit_on_off.TabIndex = 353
        '
        'btn_Confrim
        '
        Me.btn_Confrim.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confrim.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confrim.Appearance.Options.UseFont = True
        Me.btn_Confrim.Appearance.Options.UseForeColor = True
        Me.btn_Confrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confrim.ImageOptions.Image = My.Resources.Resources.export_32x32
        Me.btn_Confrim.Location = New System.Drawing.Point(567, 323)
        Me.btn_Confrim.Name = "btn_Confrim"
        Me.btn_Confrim.Size = New System.Drawing.Size(157, 35)
        Me.btn_Confrim.TabIndex = 7
        Me.btn_Confrim.Text = "บันทึกข้อมูล"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(63, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl1.TabIndex = 350
        Me.LabelControl1.Text = "รหัสเจ้าหนี้ :"
        '
        'txt_creditor_add
        '
        Me.txt_creditor_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_add.Location = New System.Drawing.Point(133, 101)
        Me.txt_creditor_add.Multiline = True
        Me.txt_creditor_add.Name = "txt_creditor_add"
        Me.txt_creditor_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_creditor_add.Size = New System.Drawing.Size(591, 117)
        Me.txt_creditor_add.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(93, 106)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl11.TabIndex = 348
        Me.LabelControl11.Text = "ที่อยู่ :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(37, 323)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl9.TabIndex = 343
        Me.LabelControl9.Text = "เปิด/ปิด ใช้งาน :"
        '
        'txt_creditor_name
        '
        Me.txt_creditor_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_creditor_name.Location = New System.Drawing.Point(133, 69)
        Me.txt_creditor_name.Name = "txt_creditor_name"
        Me.txt_creditor_name.Size = New System.Drawing.Size(591, 26)
        Me.txt_creditor_name.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(69, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ชื่อเจ้าหนี้ :"
        '
        'frm_Loan_creditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 394)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Loan_creditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ข้อมูลเจ้าหนี้"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_creditor_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_on_off.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckEdit_on_off As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btn_Confrim As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_add As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_creditor_remark As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_creditor_phone As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_interest_rate As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
End Class
