<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Loan_type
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
        Me.CheckEdit_on_off = New DevExpress.XtraEditors.CheckEdit()
        Me.btn_Confrim = New DevExpress.XtraEditors.CheckButton()
        Me.txt_type_code = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_type_detail = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_type_name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(736, 23)
        Me.Lbl_Title.TabIndex = 56
        Me.Lbl_Title.Text = "ประเภทการกู้"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.CheckEdit_on_off)
        Me.GroupControl1.Controls.Add(Me.btn_Confrim)
        Me.GroupControl1.Controls.Add(Me.txt_type_code)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_type_detail)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.txt_type_name)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 23)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(736, 322)
        Me.GroupControl1.TabIndex = 57
        Me.GroupControl1.Text = "จัดการประเภทการกู้"
        '
        'CheckEdit_on_off
        '
        Me.CheckEdit_on_off.Location = New System.Drawing.Point(133, 277)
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
        Me.btn_Confrim.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.export_32x32
        Me.btn_Confrim.Location = New System.Drawing.Point(567, 279)
        Me.btn_Confrim.Name = "btn_Confrim"
        Me.btn_Confrim.Size = New System.Drawing.Size(157, 35)
        Me.btn_Confrim.TabIndex = 4
        Me.btn_Confrim.Text = "บันทึกข้อมูล"
        '
        'txt_type_code
        '
        Me.txt_type_code.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_type_code.Location = New System.Drawing.Point(133, 37)
        Me.txt_type_code.Name = "txt_type_code"
        Me.txt_type_code.Size = New System.Drawing.Size(136, 26)
        Me.txt_type_code.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(43, 41)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl1.TabIndex = 350
        Me.LabelControl1.Text = "รหัส/อักษรย่อ :"
        '
        'txt_type_detail
        '
        Me.txt_type_detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_type_detail.Location = New System.Drawing.Point(133, 101)
        Me.txt_type_detail.Multiline = True
        Me.txt_type_detail.Name = "txt_type_detail"
        Me.txt_type_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_type_detail.Size = New System.Drawing.Size(591, 170)
        Me.txt_type_detail.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(28, 106)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl11.TabIndex = 348
        Me.LabelControl11.Text = "รายละเอียดการกู้ :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(33, 279)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl9.TabIndex = 343
        Me.LabelControl9.Text = "เปิด/ปิด ใช้งาน :"
        '
        'txt_type_name
        '
        Me.txt_type_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_type_name.Location = New System.Drawing.Point(133, 69)
        Me.txt_type_name.Name = "txt_type_name"
        Me.txt_type_name.Size = New System.Drawing.Size(591, 26)
        Me.txt_type_name.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(33, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ชื่อประเภทการกู้ :"
        '
        'frm_Loan_type
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 345)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Loan_type"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ประเภทการกู้"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CheckEdit_on_off.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_type_code As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_type_detail As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_type_name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Confrim As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckEdit_on_off As DevExpress.XtraEditors.CheckEdit
End Class
