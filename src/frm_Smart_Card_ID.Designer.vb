<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Smart_Card_ID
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
        Me.Lbl_Open_From = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Citizenid = New System.Windows.Forms.TextBox()
        Me.Txt_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Birthday = New System.Windows.Forms.TextBox()
        Me.Txt_Issue = New System.Windows.Forms.TextBox()
        Me.Txt_Expire = New System.Windows.Forms.TextBox()
        Me.Txt_Address = New System.Windows.Forms.TextBox()
        Me.Btn_Read = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(600, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "บัตรประจำตัวประชาชน"
        '
        'Lbl_Open_From
        '
        Me.Lbl_Open_From.AutoSize = True
        Me.Lbl_Open_From.Location = New System.Drawing.Point(2, 25)
        Me.Lbl_Open_From.Name = "Lbl_Open_From"
        Me.Lbl_Open_From.Size = New System.Drawing.Size(0, 16)
        Me.Lbl_Open_From.TabIndex = 1
        Me.Lbl_Open_From.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(460, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(125, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "เลขบัตรประชาชน :"
        '
        'Txt_Citizenid
        '
        Me.Txt_Citizenid.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Citizenid.Location = New System.Drawing.Point(130, 40)
        Me.Txt_Citizenid.Name = "Txt_Citizenid"
        Me.Txt_Citizenid.ReadOnly = True
        Me.Txt_Citizenid.Size = New System.Drawing.Size(320, 26)
        Me.Txt_Citizenid.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 77)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "ชื่อ-นามสกุล :"
        '
        'Txt_Name
        '
        Me.Txt_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Name.Location = New System.Drawing.Point(130, 72)
        Me.Txt_Name.Name = "Txt_Name"
        Me.Txt_Name.ReadOnly = True
        Me.Txt_Name.Size = New System.Drawing.Size(320, 26)
        Me.Txt_Name.TabIndex = 6
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 109)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "วันเดือนปีเกิด :"
        '
        'Txt_Birthday
        '
        Me.Txt_Birthday.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Birthday.Location = New System.Drawing.Point(130, 104)
        Me.Txt_Birthday.Name = "Txt_Birthday"
        Me.Txt_Birthday.ReadOnly = True
        Me.Txt_Birthday.Size = New System.Drawing.Size(320, 26)
        Me.Txt_Birthday.TabIndex = 8
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 141)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "วันที่ออกบัตร :"
        '
        'Txt_Issue
        '
        Me.Txt_Issue.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Issue.Location = New System.Drawing.Point(130, 136)
        Me.Txt_Issue.Name = "Txt_Issue"
        Me.Txt_Issue.ReadOnly = True
        Me.Txt_Issue.Size = New System.Drawing.Size(320, 26)
        Me.Txt_Issue.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 173)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl5.TabIndex = 11
        Me.LabelControl5.Text = "วันหมดอายุ :"
        '
        'Txt_Expire
        '
        Me.Txt_Expire.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Expire.Location = New System.Drawing.Point(130, 168)
        Me.Txt_Expire.Name = "Txt_Expire"
        Me.Txt_Expire.ReadOnly = True
        Me.Txt_Expire.Size = New System.Drawing.Size(320, 26)
        Me.Txt_Expire.TabIndex = 12
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 205)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "ที่อยู่ :"
        '
        'Txt_Address
        '
        Me.Txt_Address.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Address.Location = New System.Drawing.Point(130, 200)
        Me.Txt_Address.Multiline = True
        Me.Txt_Address.Name = "Txt_Address"
        Me.Txt_Address.ReadOnly = True
        Me.Txt_Address.Size = New System.Drawing.Size(455, 55)
        Me.Txt_Address.TabIndex = 14
        '
        'Btn_Read
        '
        Me.Btn_Read.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Read.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Read.Appearance.Options.UseFont = True
        Me.Btn_Read.Appearance.Options.UseForeColor = True
        Me.Btn_Read.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Read.Location = New System.Drawing.Point(130, 268)
        Me.Btn_Read.Name = "Btn_Read"
        Me.Btn_Read.Size = New System.Drawing.Size(150, 30)
        Me.Btn_Read.TabIndex = 15
        Me.Btn_Read.Text = "อ่านบัตร"
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.Location = New System.Drawing.Point(300, 268)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(150, 30)
        Me.Btn_OK.TabIndex = 16
        Me.Btn_OK.Text = "ใช้ข้อมูลนี้"
        '
        'frm_Smart_Card_ID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 312)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Read)
        Me.Controls.Add(Me.Txt_Address)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Txt_Expire)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.Txt_Issue)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Txt_Birthday)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Txt_Name)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Txt_Citizenid)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Lbl_Open_From)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Smart_Card_ID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บัตรประจำตัวประชาชน"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Lbl_Open_From As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Citizenid As TextBox
    Friend WithEvents Txt_Name As TextBox
    Friend WithEvents Txt_Birthday As TextBox
    Friend WithEvents Txt_Issue As TextBox
    Friend WithEvents Txt_Expire As TextBox
    Friend WithEvents Txt_Address As TextBox
    Friend WithEvents Btn_Read As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
End Class
