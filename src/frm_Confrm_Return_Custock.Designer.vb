<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Confrm_Return_Custock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Confrm_Return_Custock))
        Me.txt_password_confirm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_Exit = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Retrun = New DevExpress.XtraEditors.CheckButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txt_password_confirm
        '
        Me.txt_password_confirm.BackColor = System.Drawing.Color.White
        Me.txt_password_confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password_confirm.Location = New System.Drawing.Point(71, 64)
        Me.txt_password_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_password_confirm.Multiline = True
        Me.txt_password_confirm.Name = "txt_password_confirm"
        Me.txt_password_confirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password_confirm.Size = New System.Drawing.Size(311, 30)
        Me.txt_password_confirm.TabIndex = 51
        Me.txt_password_confirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(124, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(213, 21)
        Me.Label19.TabIndex = 52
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
        Me.Btn_Exit.Location = New System.Drawing.Point(71, 115)
        Me.Btn_Exit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(142, 39)
        Me.Btn_Exit.TabIndex = 54
        Me.Btn_Exit.Text = "Exit"
        '
        'Btn_Retrun
        '
        Me.Btn_Retrun.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Retrun.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_Retrun.Appearance.Options.UseFont = True
        Me.Btn_Retrun.Appearance.Options.UseForeColor = True
        Me.Btn_Retrun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Retrun.Image = CType(resources.GetObject("Btn_Retrun.Image"), System.Drawing.Image)
        Me.Btn_Retrun.Location = New System.Drawing.Point(231, 115)
        Me.Btn_Retrun.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Retrun.Name = "Btn_Retrun"
        Me.Btn_Retrun.Size = New System.Drawing.Size(151, 39)
        Me.Btn_Retrun.TabIndex = 53
        Me.Btn_Retrun.Text = "Return "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 21)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "ระบบจะทำการ คืนสภาพรายการสินค้าให้กลับมาอยู่ในสถานะ NEW"
        '
        'frm_Confrm_Return_Custock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(491, 177)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_password_confirm)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.Btn_Retrun)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Confrm_Return_Custock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Return Custock"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_password_confirm As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Btn_Exit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Retrun As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label1 As Label
End Class
