<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Confrim_Updat_Stock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Confrim_Updat_Stock))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_password_confirm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_Exit = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Update = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(7, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(528, 21)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "ระบบจะทำการ ปรับปรุงจำนวนสินค้า ให้สอดคล้องกับจำนวนรับเข้า - ตัดสต็อก"
        '
        'txt_password_confirm
        '
        Me.txt_password_confirm.BackColor = System.Drawing.Color.White
        Me.txt_password_confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password_confirm.Location = New System.Drawing.Point(101, 66)
        Me.txt_password_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_password_confirm.Multiline = False
        Me.txt_password_confirm.Name = "txt_password_confirm"
        Me.txt_password_confirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password_confirm.Size = New System.Drawing.Size(311, 30)
        Me.txt_password_confirm.TabIndex = 56
        Me.txt_password_confirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(154, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(213, 21)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "กรุณา กรอกรหัสผ่านของคุณ !"
        '
        'Btn_Exit
        '
        Me.Btn_Exit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Exit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Exit.Appearance.Options.UseFont = True
        Me.Btn_Exit.Appearance.Options.UseForeColor = True
        Me.Btn_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit.Image = CType(resources.GetObject("Btn_Exit.Image"), System.Drawing.Image)
        Me.Btn_Exit.Location = New System.Drawing.Point(101, 125)
        Me.Btn_Exit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(142, 39)
        Me.Btn_Exit.TabIndex = 59
        Me.Btn_Exit.Text = "Exit"
        '
        'Btn_Update
        '
        Me.Btn_Update.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Update.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_Update.Appearance.Options.UseFont = True
        Me.Btn_Update.Appearance.Options.UseForeColor = True
        Me.Btn_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Update.Image = CType(resources.GetObject("Btn_Update.Image"), System.Drawing.Image)
        Me.Btn_Update.Location = New System.Drawing.Point(261, 125)
        Me.Btn_Update.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Update.Name = "Btn_Update"
        Me.Btn_Update.Size = New System.Drawing.Size(151, 39)
        Me.Btn_Update.TabIndex = 58
        Me.Btn_Update.Text = "Updat Stock"
        '
        'frm_Confrim_Updat_Stock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 177)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_password_confirm)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.Btn_Update)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Confrim_Updat_Stock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ยืนยันการปรับปรุงจำนวนสินค้า"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents txt_password_confirm As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Btn_Exit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Update As DevExpress.XtraEditors.CheckButton
End Class
