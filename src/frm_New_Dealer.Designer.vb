<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Dealer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Dealer))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_DL_Address2 = New System.Windows.Forms.TextBox()
        Me.txt_DL_Tax_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Update = New DevExpress.XtraEditors.CheckButton()
        Me.txt_DL_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_DL_Email = New System.Windows.Forms.TextBox()
        Me.txt_DL_Phone = New System.Windows.Forms.TextBox()
        Me.txt_DL_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_DL_Name = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Address2)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Tax_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.btn_Save)
        Me.GroupControl1.Controls.Add(Me.btn_Update)
        Me.GroupControl1.Controls.Add(Me.txt_DL_ID)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Email)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Phone)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Address)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Name)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 15)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(599, 332)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ข้อมูลผู้จำหน่าย"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(42, 142)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl4.TabIndex = 24
        Me.LabelControl4.Text = "ที่อยู่ (2) :"
        '
        'txt_DL_Address2
        '
        Me.txt_DL_Address2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Address2.Location = New System.Drawing.Point(103, 137)
        Me.txt_DL_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Address2.Multiline = True
        Me.txt_DL_Address2.Name = "txt_DL_Address2"
        Me.txt_DL_Address2.Size = New System.Drawing.Size(458, 27)
        Me.txt_DL_Address2.TabIndex = 23
        '
        'txt_DL_Tax_ID
        '
        Me.txt_DL_Tax_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Tax_ID.Location = New System.Drawing.Point(103, 240)
        Me.txt_DL_Tax_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Tax_ID.Name = "txt_DL_Tax_ID"
        Me.txt_DL_Tax_ID.Size = New System.Drawing.Size(458, 26)
        Me.txt_DL_Tax_ID.TabIndex = 22
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(16, 245)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "เลขผู้เสียภาษี :"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(199, 274)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(164, 41)
        Me.btn_Save.TabIndex = 19
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'btn_Update
        '
        Me.btn_Update.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Update.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Update.Appearance.Options.UseFont = True
        Me.btn_Update.Appearance.Options.UseForeColor = True
        Me.btn_Update.ImageOptions.Image = CType(resources.GetObject("btn_Update.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Update.Location = New System.Drawing.Point(199, 274)
        Me.btn_Update.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Update.Name = "btn_Update"
        Me.btn_Update.Size = New System.Drawing.Size(164, 41)
        Me.btn_Update.TabIndex = 20
        Me.btn_Update.Text = "แก้ไขข้อมูล"
        '
        'txt_DL_ID
        '
        Me.txt_DL_ID.Location = New System.Drawing.Point(103, 38)
        Me.txt_DL_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_ID.Name = "txt_DL_ID"
        Me.txt_DL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_DL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_DL_ID.Size = New System.Drawing.Size(260, 24)
        Me.txt_DL_ID.TabIndex = 18
        Me.txt_DL_ID.ToolTip = "Auto number"
        '
        'txt_DL_Email
        '
        Me.txt_DL_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Email.Location = New System.Drawing.Point(103, 206)
        Me.txt_DL_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Email.Name = "txt_DL_Email"
        Me.txt_DL_Email.Size = New System.Drawing.Size(458, 26)
        Me.txt_DL_Email.TabIndex = 17
        '
        'txt_DL_Phone
        '
        Me.txt_DL_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Phone.Location = New System.Drawing.Point(103, 172)
        Me.txt_DL_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Phone.Name = "txt_DL_Phone"
        Me.txt_DL_Phone.Size = New System.Drawing.Size(458, 26)
        Me.txt_DL_Phone.TabIndex = 16
        '
        'txt_DL_Address
        '
        Me.txt_DL_Address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Address.Location = New System.Drawing.Point(103, 103)
        Me.txt_DL_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Address.Name = "txt_DL_Address"
        Me.txt_DL_Address.Size = New System.Drawing.Size(458, 26)
        Me.txt_DL_Address.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(52, 211)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "อีเมลล์ :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(67, 177)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "โทร :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(63, 108)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "ที่อยู่ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(72, 74)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ชื่อ :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(50, 41)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "รหัส ID :"
        '
        'txt_DL_Name
        '
        Me.txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Name.Location = New System.Drawing.Point(103, 69)
        Me.txt_DL_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Name.Name = "txt_DL_Name"
        Me.txt_DL_Name.Size = New System.Drawing.Size(458, 26)
        Me.txt_DL_Name.TabIndex = 7
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(627, 360)
        Me.PanelControl1.TabIndex = 1
        '
        'frm_New_Dealer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 360)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Dealer.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Dealer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการข้อมูลผู้จำหน่าย"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_DL_Tax_ID As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Update As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_DL_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_DL_Email As TextBox
    Friend WithEvents txt_DL_Phone As TextBox
    Friend WithEvents txt_DL_Address As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_DL_Name As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_DL_Address2 As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
