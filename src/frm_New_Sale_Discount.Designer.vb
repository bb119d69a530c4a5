<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Sale_Discount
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Discount_Baht = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Discount_persen = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Persen_to_Bath = New System.Windows.Forms.Label()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Point_to_Bath = New System.Windows.Forms.Label()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(440, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "ส่วนลดท้ายบิล"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "ส่วนลด (บาท) :"
        '
        'Txt_Discount_Baht
        '
        Me.Txt_Discount_Baht.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Discount_Baht.Location = New System.Drawing.Point(150, 38)
        Me.Txt_Discount_Baht.Name = "Txt_Discount_Baht"
        Me.Txt_Discount_Baht.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Discount_Baht.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "ส่วนลด (%) :"
        '
        'Txt_Discount_persen
        '
        Me.Txt_Discount_persen.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Discount_persen.Location = New System.Drawing.Point(150, 70)
        Me.Txt_Discount_persen.Name = "Txt_Discount_persen"
        Me.Txt_Discount_persen.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Discount_persen.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "% เป็นบาท :"
        '
        'Lbl_Persen_to_Bath
        '
        Me.Lbl_Persen_to_Bath.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Persen_to_Bath.Location = New System.Drawing.Point(150, 102)
        Me.Lbl_Persen_to_Bath.Name = "Lbl_Persen_to_Bath"
        Me.Lbl_Persen_to_Bath.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Persen_to_Bath.TabIndex = 6
        Me.Lbl_Persen_to_Bath.Text = "0.00"
        Me.Lbl_Persen_to_Bath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "แต้มเป็นบาท :"
        '
        'Lbl_Point_to_Bath
        '
        Me.Lbl_Point_to_Bath.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Point_to_Bath.Location = New System.Drawing.Point(150, 134)
        Me.Lbl_Point_to_Bath.Name = "Lbl_Point_to_Bath"
        Me.Lbl_Point_to_Bath.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Point_to_Bath.TabIndex = 8
        Me.Lbl_Point_to_Bath.Text = "0.00"
        Me.Lbl_Point_to_Bath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.Location = New System.Drawing.Point(150, 172)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(130, 30)
        Me.Btn_OK.TabIndex = 9
        Me.Btn_OK.Text = "ตกลง"
        '
        'frm_New_Sale_Discount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 216)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Lbl_Point_to_Bath)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Lbl_Persen_to_Bath)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Txt_Discount_persen)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Txt_Discount_Baht)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_New_Sale_Discount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ส่วนลดท้ายบิล"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Discount_Baht As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Discount_persen As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Persen_to_Bath As Label
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Point_to_Bath As Label
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
End Class
