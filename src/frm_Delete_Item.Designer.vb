<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Delete_Item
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Delete_Item))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Remark = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Monney = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Detail = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Book = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_password_confirm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Delete = New DevExpress.XtraEditors.CheckButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.MistyRose
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.Lbl_Remark)
        Me.GroupControl1.Controls.Add(Me.Lbl_Monney)
        Me.GroupControl1.Controls.Add(Me.Lbl_Detail)
        Me.GroupControl1.Controls.Add(Me.Lbl_Book)
        Me.GroupControl1.Controls.Add(Me.Lbl_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(502, 198)
        Me.GroupControl1.TabIndex = 53
        Me.GroupControl1.Text = "ข้อมูลหมายเลขเอกสารที่ต้องการเปลี่ยนสถานะ"
        '
        'Lbl_Remark
        '
        Me.Lbl_Remark.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Remark.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Remark.Location = New System.Drawing.Point(163, 161)
        Me.Lbl_Remark.Name = "Lbl_Remark"
        Me.Lbl_Remark.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Remark.TabIndex = 68
        Me.Lbl_Remark.Text = "-"
        '
        'Lbl_Monney
        '
        Me.Lbl_Monney.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Monney.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Monney.Location = New System.Drawing.Point(163, 120)
        Me.Lbl_Monney.Name = "Lbl_Monney"
        Me.Lbl_Monney.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Monney.TabIndex = 67
        Me.Lbl_Monney.Text = "-"
        '
        'Lbl_Detail
        '
        Me.Lbl_Detail.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Detail.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Detail.Location = New System.Drawing.Point(163, 85)
        Me.Lbl_Detail.Name = "Lbl_Detail"
        Me.Lbl_Detail.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Detail.TabIndex = 66
        Me.Lbl_Detail.Text = "-"
        '
        'Lbl_Book
        '
        Me.Lbl_Book.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book.Location = New System.Drawing.Point(163, 50)
        Me.Lbl_Book.Name = "Lbl_Book"
        Me.Lbl_Book.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Book.TabIndex = 65
        Me.Lbl_Book.Text = "-"
        '
        'Lbl_ID
        '
        Me.Lbl_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ID.Location = New System.Drawing.Point(163, 15)
        Me.Lbl_ID.Name = "Lbl_ID"
        Me.Lbl_ID.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_ID.TabIndex = 64
        Me.Lbl_ID.Text = "-"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(85, 15)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl6.TabIndex = 63
        Me.LabelControl6.Text = "เลขที่บิล :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(76, 161)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl5.TabIndex = 62
        Me.LabelControl5.Text = "หมายเหตุ :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(87, 120)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl4.TabIndex = 61
        Me.LabelControl4.Text = "ยอดเงิน :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(17, 85)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 18)
        Me.LabelControl3.TabIndex = 60
        Me.LabelControl3.Text = "รายการ/รายละเอียด :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(62, 50)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 18)
        Me.LabelControl2.TabIndex = 59
        Me.LabelControl2.Text = "ชื่อสมุดบัญชี :"
        '
        'txt_password_confirm
        '
        Me.txt_password_confirm.BackColor = System.Drawing.Color.White
        Me.txt_password_confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password_confirm.Location = New System.Drawing.Point(127, 238)
        Me.txt_password_confirm.Multiline = False
        Me.txt_password_confirm.Name = "txt_password_confirm"
        Me.txt_password_confirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password_confirm.Size = New System.Drawing.Size(267, 25)
        Me.txt_password_confirm.TabIndex = 51
        Me.txt_password_confirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(172, 219)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(185, 16)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "กรุณา กรอกรหัสผ่านของคุณ !"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(279, 279)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(115, 32)
        Me.CheckButton1.TabIndex = 55
        Me.CheckButton1.Text = "Exit"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.Image = CType(resources.GetObject("Btn_Delete.Image"), System.Drawing.Image)
        Me.Btn_Delete.Location = New System.Drawing.Point(127, 279)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(114, 32)
        Me.Btn_Delete.TabIndex = 54
        Me.Btn_Delete.Text = "Delete"
        '
        'frm_Delete_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 322)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txt_password_confirm)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Delete_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ลบรายการ"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_Remark As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Monney As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Detail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Book As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_password_confirm As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.CheckButton
End Class
