<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_interested_in_Home_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_interested_in_Home_ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Name = New System.Windows.Forms.ComboBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lbl_Theme_id = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_user_id = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_user_name = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit_Line_Post = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Nic_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Contac = New System.Windows.Forms.TextBox()
        Me.Lbl_Rows_ID = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Txt_user_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_Line_Post.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(816, 25)
        Me.Lbl_Title.TabIndex = 47
        Me.Lbl_Title.Text = "สร้างข้อมูลผู้สนใจบ้าน"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(441, 71)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl12.TabIndex = 247
        Me.LabelControl12.Text = "พื้นที่สนใจ :"
        '
        'Txt_Project_Name
        '
        Me.Txt_Project_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Project_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Project_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Project_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Project_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Project_Name.FormattingEnabled = True
        Me.Txt_Project_Name.Location = New System.Drawing.Point(512, 65)
        Me.Txt_Project_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Project_Name.Name = "Txt_Project_Name"
        Me.Txt_Project_Name.Size = New System.Drawing.Size(285, 27)
        Me.Txt_Project_Name.TabIndex = 246
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(643, 146)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(154, 47)
        Me.btn_Save.TabIndex = 183
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.lbl_Theme_id)
        Me.GroupControl2.Controls.Add(Me.Lbl_user_id)
        Me.GroupControl2.Controls.Add(Me.Txt_user_name)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.CheckEdit_Line_Post)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.txt_Nic_Name)
        Me.GroupControl2.Controls.Add(Me.btn_Save)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.Txt_Contac)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.Txt_Project_Name)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 25)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(816, 206)
        Me.GroupControl2.TabIndex = 216
        Me.GroupControl2.Text = "1. สร้างข้อมูลสนใจ"
        '
        'lbl_Theme_id
        '
        Me.lbl_Theme_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Theme_id.Appearance.Options.UseFont = True
        Me.lbl_Theme_id.Location = New System.Drawing.Point(229, 94)
        Me.lbl_Theme_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_Theme_id.Name = "lbl_Theme_id"
        Me.lbl_Theme_id.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Theme_id.TabIndex = 295
        Me.lbl_Theme_id.Text = "lbl_Theme_id"
        Me.lbl_Theme_id.Visible = False
        '
        'Lbl_user_id
        '
        Me.Lbl_user_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_user_id.Appearance.Options.UseFont = True
        Me.Lbl_user_id.Location = New System.Drawing.Point(111, 94)
        Me.Lbl_user_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_user_id.Name = "Lbl_user_id"
        Me.Lbl_user_id.Size = New System.Drawing.Size(65, 16)
        Me.Lbl_user_id.TabIndex = 294
        Me.Lbl_user_id.Text = "Lbl_user_id"
        Me.Lbl_user_id.Visible = False
        '
        'Txt_user_name
        '
        Me.Txt_user_name.EditValue = ""
        Me.Txt_user_name.Location = New System.Drawing.Point(108, 68)
        Me.Txt_user_name.Name = "Txt_user_name"
        Me.Txt_user_name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_user_name.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_user_name.Properties.Appearance.Options.UseFont = True
        Me.Txt_user_name.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_user_name.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_user_name.Size = New System.Drawing.Size(286, 24)
        Me.Txt_user_name.TabIndex = 286
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(21, 73)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl7.TabIndex = 267
        Me.LabelControl7.Text = "พนง.ฝ่ายขาย :"
        '
        'CheckEdit_Line_Post
        '
        Me.CheckEdit_Line_Post.EditValue = True
        Me.CheckEdit_Line_Post.Location = New System.Drawing.Point(108, 117)
        Me.CheckEdit_Line_Post.Name = "CheckEdit_Line_Post"
        Me.CheckEdit_Line_Post.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit_Line_Post.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit_Line_Post.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit_Line_Post.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit_Line_Post.Properties.Caption = " ส่งข้อความทางไลน์แจ้งฝ่ายขายหลังบันทึก"
        Me.CheckEdit_Line_Post.Size = New System.Drawing.Size(286, 20)
        Me.CheckEdit_Line_Post.TabIndex = 266
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(460, 39)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl1.TabIndex = 260
        Me.LabelControl1.Text = "ชื่อเล่น :"
        '
        'txt_Nic_Name
        '
        Me.txt_Nic_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Nic_Name.Location = New System.Drawing.Point(512, 34)
        Me.txt_Nic_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Nic_Name.Name = "txt_Nic_Name"
        Me.txt_Nic_Name.Size = New System.Drawing.Size(285, 27)
        Me.txt_Nic_Name.TabIndex = 261
        Me.txt_Nic_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(43, 38)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl9.TabIndex = 259
        Me.LabelControl9.Text = "วันที่สนใจ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(111, 33)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(283, 25)
        Me.DateTimePicker1.TabIndex = 258
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(412, 103)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl6.TabIndex = 253
        Me.LabelControl6.Text = "ติดต่อ/เบอร์โทร :"
        '
        'Txt_Contac
        '
        Me.Txt_Contac.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Contac.Location = New System.Drawing.Point(512, 97)
        Me.Txt_Contac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Contac.Name = "Txt_Contac"
        Me.Txt_Contac.Size = New System.Drawing.Size(285, 27)
        Me.Txt_Contac.TabIndex = 254
        '
        'Lbl_Rows_ID
        '
        Me.Lbl_Rows_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rows_ID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Rows_ID.Appearance.Options.UseFont = True
        Me.Lbl_Rows_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Rows_ID.Location = New System.Drawing.Point(748, 4)
        Me.Lbl_Rows_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Rows_ID.Name = "Lbl_Rows_ID"
        Me.Lbl_Rows_ID.Size = New System.Drawing.Size(50, 16)
        Me.Lbl_Rows_ID.TabIndex = 260
        Me.Lbl_Rows_ID.Text = "Rows_ID"
        Me.Lbl_Rows_ID.Visible = False
        '
        'frm_interested_in_Home_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 231)
        Me.Controls.Add(Me.Lbl_Rows_ID)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_interested_in_Home_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สร้างข้อมูลผู้สนใจบ้าน"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.Txt_user_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_Line_Post.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Name As ComboBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Contac As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Lbl_Rows_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Nic_Name As TextBox
    Friend WithEvents CheckEdit_Line_Post As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_user_name As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lbl_Theme_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_user_id As DevExpress.XtraEditors.LabelControl

End Class
