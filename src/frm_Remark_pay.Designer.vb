<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Remark_pay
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Remark_pay = New System.Windows.Forms.TextBox()
        Me.btn_save = New DevExpress.XtraEditors.CheckButton()
        Me.lbl_bil_id = New System.Windows.Forms.Label()
        Me.lbl_level_id = New System.Windows.Forms.Label()
        Me.txt_bil_id = New System.Windows.Forms.TextBox()
        Me.txt_level_id = New System.Windows.Forms.TextBox()
        Me.txt_cus_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Remark_pay)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(513, 182)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "บันทึกหมายเหตุนัดหมายการชำระ"
        '
        'Txt_Remark_pay
        '
        Me.Txt_Remark_pay.Location = New System.Drawing.Point(25, 28)
        Me.Txt_Remark_pay.Multiline = True
        Me.Txt_Remark_pay.Name = "Txt_Remark_pay"
        Me.Txt_Remark_pay.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Remark_pay.Size = New System.Drawing.Size(468, 138)
        Me.Txt_Remark_pay.TabIndex = 0
        '
        'btn_save
        '
        Me.btn_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_save.Appearance.Options.UseFont = True
        Me.btn_save.Appearance.Options.UseForeColor = True
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.ImageOptions.Image = My.Resources.Resources.insertdatafield_32x32
        Me.btn_save.Location = New System.Drawing.Point(360, 273)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(165, 35)
        Me.btn_save.TabIndex = 23
        Me.btn_save.Text = "บันทึกหมายเหตุ"
        '
        'lbl_bil_id
        '
        Me.lbl_bil_id.AutoSize = True
        Me.lbl_bil_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bil_id.Location = New System.Drawing.Point(12, 11)
        Me.lbl_bil_id.Name = "lbl_bil_id"
        Me.lbl_bil_id.Size = New System.Drawing.Size(53, 16)
        Me.lbl_bil_id.TabIndex = 24
        Me.lbl_bil_id.Text = "เลขที่บิล"
        '
        'lbl_level_id
        '
        Me.lbl_level_id.AutoSize = True
        Me.lbl_level_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_level_id.Location = New System.Drawing.Point(345, 11)
        Me.lbl_level_id.Name = "lbl_level_id"
        Me.lbl_level_id.Size = New System.Drawing.Size(61, 16)
        Me.lbl_level_id.TabIndex = 25
        Me.lbl_level_id.Text = "ประจำงวด"
        '
        'txt_bil_id
        '
        Me.txt_bil_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_bil_id.Location = New System.Drawing.Point(99, 6)
        Me.txt_bil_id.Name = "txt_bil_id"
        Me.txt_bil_id.ReadOnly = True
        Me.txt_bil_id.Size = New System.Drawing.Size(211, 26)
        Me.txt_bil_id.TabIndex = 26
        Me.txt_bil_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_level_id
        '
        Me.txt_level_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_level_id.Location = New System.Drawing.Point(412, 6)
        Me.txt_level_id.Name = "txt_level_id"
        Me.txt_level_id.ReadOnly = True
        Me.txt_level_id.Size = New System.Drawing.Size(113, 26)
        Me.txt_level_id.TabIndex = 27
        Me.txt_level_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_cus_name
        '
        Me.txt_cus_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cus_name.Location = New System.Drawing.Point(99, 38)
        Me.txt_cus_name.Name = "txt_cus_name"
        Me.txt_cus_name.ReadOnly = True
        Me.txt_cus_name.Size = New System.Drawing.Size(426, 26)
        Me.txt_cus_name.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "ชื่อลูกค้า"
        '
        'frm_Remark_pay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 319)
        Me.Controls.Add(Me.txt_cus_name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_level_id)
        Me.Controls.Add(Me.txt_bil_id)
        Me.Controls.Add(Me.lbl_level_id)
        Me.Controls.Add(Me.lbl_bil_id)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frm_Remark_pay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บันทึกนัดหมายการชำระ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Remark_pay As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbl_bil_id As Label
    Friend WithEvents lbl_level_id As Label
    Friend WithEvents txt_bil_id As TextBox
    Friend WithEvents txt_level_id As TextBox
    Friend WithEvents txt_cus_name As TextBox
    Friend WithEvents Label1 As Label
End Class
