<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Sale_Confirm_Dilevery_Adcredit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Sale_Confirm_Dilevery_Adcredit))
        Me.Lbl_Cus_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Button2 = New DevExpress.XtraEditors.CheckButton()
        Me.Button3 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Ad_Credit_Money = New DevExpress.XtraEditors.CheckButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Cus_ID
        '
        Me.Lbl_Cus_ID.Location = New System.Drawing.Point(30, 90)
        Me.Lbl_Cus_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_ID.Name = "Lbl_Cus_ID"
        Me.Lbl_Cus_ID.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_Cus_ID.TabIndex = 13
        Me.Lbl_Cus_ID.Text = "Cus_ID"
        Me.Lbl_Cus_ID.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(30, 63)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(589, 23)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "คุณต้องการออกเป็นใบส่งสินค้า หรือ ใช้บัตรเครดิตใบที่สองเพิ่มวงเงินชำระ...?"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(91, 15)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(392, 23)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "ยอดเงินไม่เพียงพอต่อการชำระ กรุณาดูทางเลือก...!"
        '
        'Button2
        '
        Me.Button2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Appearance.Options.UseFont = True
        Me.Button2.Location = New System.Drawing.Point(238, 113)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 31)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "ออใบส่งสินค้า"
        '
        'Button3
        '
        Me.Button3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Button3.Appearance.Options.UseFont = True
        Me.Button3.Appearance.Options.UseForeColor = True
        Me.Button3.Location = New System.Drawing.Point(416, 113)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(156, 31)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "ยกเลิก"
        '
        'Btn_Ad_Credit_Money
        '
        Me.Btn_Ad_Credit_Money.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ad_Credit_Money.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Ad_Credit_Money.Appearance.Options.UseFont = True
        Me.Btn_Ad_Credit_Money.Appearance.Options.UseForeColor = True
        Me.Btn_Ad_Credit_Money.Location = New System.Drawing.Point(53, 113)
        Me.Btn_Ad_Credit_Money.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Ad_Credit_Money.Name = "Btn_Ad_Credit_Money"
        Me.Btn_Ad_Credit_Money.Size = New System.Drawing.Size(161, 31)
        Me.Btn_Ad_Credit_Money.TabIndex = 7
        Me.Btn_Ad_Credit_Money.Text = "ใช้บัตรอื่นเพิ่มวงเงิน"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Enabled = False
        Me.PictureEdit1.Location = New System.Drawing.Point(30, 6)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(44, 46)
        Me.PictureEdit1.TabIndex = 12
        '
        'frm_New_Sale_Confirm_Dilevery_Adcredit
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 187)
        Me.Controls.Add(Me.Lbl_Cus_ID)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Btn_Ad_Credit_Money)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Sale_Confirm_Dilevery_Adcredit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ทางเลือกในการออกบิล"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Cus_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Button3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Ad_Credit_Money As DevExpress.XtraEditors.CheckButton
End Class
