<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_UserAdnew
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Username = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Password = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Lastname = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Shop_Name = New System.Windows.Forms.ComboBox()
        Me.Lbl_Shop_ID = New System.Windows.Forms.Label()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(440, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "จัดการผู้ใช้งาน"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "ชื่อผู้ใช้ :"
        '
        'Txt_Username
        '
        Me.Txt_Username.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Username.Location = New System.Drawing.Point(150, 38)
        Me.Txt_Username.Name = "Txt_Username"
        Me.Txt_Username.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Username.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "รหัสผ่าน :"
        '
        'Txt_Password
        '
        Me.Txt_Password.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Password.Location = New System.Drawing.Point(150, 70)
        Me.Txt_Password.Name = "Txt_Password"
        Me.Txt_Password.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Password.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "ชื่อ :"
        '
        'Txt_Name
        '
        Me.Txt_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Name.Location = New System.Drawing.Point(150, 102)
        Me.Txt_Name.Name = "Txt_Name"
        Me.Txt_Name.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Name.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "นามสกุล :"
        '
        'Txt_Lastname
        '
        Me.Txt_Lastname.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Lastname.Location = New System.Drawing.Point(150, 134)
        Me.Txt_Lastname.Name = "Txt_Lastname"
        Me.Txt_Lastname.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Lastname.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "หมายเหตุ :"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Remark.Location = New System.Drawing.Point(150, 166)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Remark.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "ร้านค้า :"
        '
        'Combo_Shop_Name
        '
        Me.Combo_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_Shop_Name.Location = New System.Drawing.Point(150, 198)
        Me.Combo_Shop_Name.Name = "Combo_Shop_Name"
        Me.Combo_Shop_Name.Size = New System.Drawing.Size(275, 26)
        Me.Combo_Shop_Name.TabIndex = 12
        '
        'Lbl_Shop_ID
        '
        Me.Lbl_Shop_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Shop_ID.Location = New System.Drawing.Point(150, 230)
        Me.Lbl_Shop_ID.Name = "Lbl_Shop_ID"
        Me.Lbl_Shop_ID.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Shop_ID.TabIndex = 13
        Me.Lbl_Shop_ID.Text = "0.00"
        Me.Lbl_Shop_ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_Shop_ID.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 266)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "สิทธิ์การใช้งาน :"
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox1.Location = New System.Drawing.Point(150, 262)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "สิทธิ์ที่ 1 (Chk_1)"
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox2.Location = New System.Drawing.Point(150, 294)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox2.TabIndex = 16
        Me.CheckBox2.Text = "สิทธิ์ที่ 2 (Chk_2)"
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox3.Location = New System.Drawing.Point(150, 326)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox3.TabIndex = 17
        Me.CheckBox3.Text = "สิทธิ์ที่ 3 (Chk_3)"
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox4.Location = New System.Drawing.Point(150, 358)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox4.TabIndex = 18
        Me.CheckBox4.Text = "สิทธิ์ที่ 4 (Chk_4)"
        '
        'CheckBox5
        '
        Me.CheckBox5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox5.Location = New System.Drawing.Point(150, 390)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox5.TabIndex = 19
        Me.CheckBox5.Text = "สิทธิ์ที่ 5 (Chk_5)"
        '
        'CheckBox6
        '
        Me.CheckBox6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox6.Location = New System.Drawing.Point(150, 422)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox6.TabIndex = 20
        Me.CheckBox6.Text = "สิทธิ์ที่ 6 (Chk_6)"
        '
        'CheckBox7
        '
        Me.CheckBox7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox7.Location = New System.Drawing.Point(150, 454)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox7.TabIndex = 21
        Me.CheckBox7.Text = "สิทธิ์ที่ 7 (Chk_7)"
        '
        'CheckBox8
        '
        Me.CheckBox8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox8.Location = New System.Drawing.Point(150, 486)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox8.TabIndex = 22
        Me.CheckBox8.Text = "สิทธิ์ที่ 8 (Chk_8)"
        '
        'CheckBox9
        '
        Me.CheckBox9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox9.Location = New System.Drawing.Point(150, 518)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox9.TabIndex = 23
        Me.CheckBox9.Text = "สิทธิ์ที่ 9 (Chk_9)"
        '
        'CheckBox10
        '
        Me.CheckBox10.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox10.Location = New System.Drawing.Point(150, 550)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox10.TabIndex = 24
        Me.CheckBox10.Text = "สิทธิ์ที่ 10 (Chk_10)"
        '
        'CheckBox11
        '
        Me.CheckBox11.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.CheckBox11.Location = New System.Drawing.Point(150, 582)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox11.TabIndex = 25
        Me.CheckBox11.Text = "สิทธิ์ที่ 11 (Chk_11)"
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Location = New System.Drawing.Point(150, 620)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(130, 30)
        Me.Btn_Save.TabIndex = 26
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'frm_UserAdnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 664)
        Me.Controls.Add(Me.Btn_Save)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Lbl_Shop_ID)
        Me.Controls.Add(Me.Combo_Shop_Name)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Txt_Remark)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.Txt_Lastname)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Txt_Name)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Txt_Password)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Txt_Username)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_UserAdnew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการผู้ใช้งาน"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Username As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Password As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Name As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Lastname As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Remark As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Shop_Name As ComboBox
    Friend WithEvents Lbl_Shop_ID As Label
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
End Class
