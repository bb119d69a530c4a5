<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Confirm_Password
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Confirm_Password))
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Model = New System.Windows.Forms.Label()
        Me.Txt_Password = New System.Windows.Forms.TextBox()
        Me.Btn_Cancle = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.lbl_count_wrong = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl27.Location = New System.Drawing.Point(106, 78)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl27.TabIndex = 124
        Me.LabelControl27.Text = "Password (ผู้มีสิทธิ์)"
        '
        'Lbl_Model
        '
        Me.Lbl_Model.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Model.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Model.Font = New System.Drawing.Font("JasmineUPC", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Model.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Model.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Model.Name = "Lbl_Model"
        Me.Lbl_Model.Size = New System.Drawing.Size(334, 36)
        Me.Lbl_Model.TabIndex = 123
        Me.Lbl_Model.Text = "ยันยันการทำรายการ"
        Me.Lbl_Model.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Txt_Password
        '
        Me.Txt_Password.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Password.Location = New System.Drawing.Point(61, 46)
        Me.Txt_Password.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Password.Name = "Txt_Password"
        Me.Txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Password.Size = New System.Drawing.Size(203, 27)
        Me.Txt_Password.TabIndex = 122
        Me.Txt_Password.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Cancle
        '
        Me.Btn_Cancle.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cancle.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Cancle.Appearance.Options.UseFont = True
        Me.Btn_Cancle.Appearance.Options.UseForeColor = True
        Me.Btn_Cancle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancle.Image = CType(resources.GetObject("Btn_Cancle.Image"), System.Drawing.Image)
        Me.Btn_Cancle.Location = New System.Drawing.Point(178, 105)
        Me.Btn_Cancle.Name = "Btn_Cancle"
        Me.Btn_Cancle.Size = New System.Drawing.Size(102, 32)
        Me.Btn_Cancle.TabIndex = 121
        Me.Btn_Cancle.Text = "Exit ออก"
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.Image = CType(resources.GetObject("Btn_OK.Image"), System.Drawing.Image)
        Me.Btn_OK.Location = New System.Drawing.Point(32, 105)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(121, 32)
        Me.Btn_OK.TabIndex = 120
        Me.Btn_OK.Text = "OK ตกลง"
        '
        'lbl_count_wrong
        '
        Me.lbl_count_wrong.AutoSize = True
        Me.lbl_count_wrong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_count_wrong.Location = New System.Drawing.Point(265, 52)
        Me.lbl_count_wrong.Name = "lbl_count_wrong"
        Me.lbl_count_wrong.Size = New System.Drawing.Size(15, 16)
        Me.lbl_count_wrong.TabIndex = 125
        Me.lbl_count_wrong.Text = "1"
        Me.lbl_count_wrong.Visible = False
        '
        'Confirm_Password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 149)
        Me.Controls.Add(Me.lbl_count_wrong)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.Lbl_Model)
        Me.Controls.Add(Me.Txt_Password)
        Me.Controls.Add(Me.Btn_Cancle)
        Me.Controls.Add(Me.Btn_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Confirm_Password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confirm Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Model As Label
    Friend WithEvents Txt_Password As TextBox
    Friend WithEvents Btn_Cancle As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbl_count_wrong As Label
End Class
