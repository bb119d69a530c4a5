<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Confrm_Cutstock_Pass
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Confrm_Cutstock_Pass))
        Me.lbl_count_wrong = New System.Windows.Forms.Label()
        Me.Txt_Username = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_password_confirm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_Exit = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'lbl_count_wrong
        '
        Me.lbl_count_wrong.AutoSize = True
        Me.lbl_count_wrong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_count_wrong.Location = New System.Drawing.Point(398, 90)
        Me.lbl_count_wrong.Name = "lbl_count_wrong"
        Me.lbl_count_wrong.Size = New System.Drawing.Size(15, 16)
        Me.lbl_count_wrong.TabIndex = 70
        Me.lbl_count_wrong.Text = "1"
        Me.lbl_count_wrong.Visible = False
        '
        'Txt_Username
        '
        Me.Txt_Username.BackColor = System.Drawing.Color.White
        Me.Txt_Username.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Username.Location = New System.Drawing.Point(86, 37)
        Me.Txt_Username.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Username.Multiline = True
        Me.Txt_Username.Name = "Txt_Username"
        Me.Txt_Username.Size = New System.Drawing.Size(293, 30)
        Me.Txt_Username.TabIndex = 69
        Me.Txt_Username.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 16)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Username"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Password"
        '
        'txt_password_confirm
        '
        Me.txt_password_confirm.BackColor = System.Drawing.Color.White
        Me.txt_password_confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password_confirm.Location = New System.Drawing.Point(86, 82)
        Me.txt_password_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_password_confirm.Multiline = False
        Me.txt_password_confirm.Name = "txt_password_confirm"
        Me.txt_password_confirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password_confirm.Size = New System.Drawing.Size(293, 30)
        Me.txt_password_confirm.TabIndex = 63
        Me.txt_password_confirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(108, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(214, 16)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "กรุณา กรอกยูเชอร์ รหัสผ่านผู้มีอำนาจ !"
        '
        'Btn_Exit
        '
        Me.Btn_Exit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Exit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Exit.Appearance.Options.UseFont = True
        Me.Btn_Exit.Appearance.Options.UseForeColor = True
        Me.Btn_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit.ImageOptions.Image = CType(resources.GetObject("Btn_Exit.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Exit.Location = New System.Drawing.Point(86, 136)
        Me.Btn_Exit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(134, 39)
        Me.Btn_Exit.TabIndex = 66
        Me.Btn_Exit.Text = "Exit"
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.ImageOptions.Image = CType(resources.GetObject("Btn_OK.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_OK.Location = New System.Drawing.Point(239, 136)
        Me.Btn_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(140, 39)
        Me.Btn_OK.TabIndex = 65
        Me.Btn_OK.Text = "OK ตกลง"
        '
        'frm_Confrm_Cutstock_Pass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 188)
        Me.Controls.Add(Me.lbl_count_wrong)
        Me.Controls.Add(Me.Txt_Username)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_password_confirm)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.Btn_OK)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Confrm_Cutstock_Pass.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Confrm_Cutstock_Pass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "กรุณายืนยันอีกครั้ง"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_count_wrong As Label
    Friend WithEvents Txt_Username As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_password_confirm As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Btn_Exit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
End Class
