<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Sale_Prc_Selec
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
        Me.txt_Prd_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Prd_Name = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Unit = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prc_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_DisCount = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Lotid = New System.Windows.Forms.ComboBox()
        Me.btn_Confirm = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Lot = New DevExpress.XtraEditors.CheckButton()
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
        Me.Lbl_Title.Text = "ขายสินค้า - ราคาขาย"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "รหัสสินค้า :"
        '
        'txt_Prd_ID
        '
        Me.txt_Prd_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Prd_ID.Location = New System.Drawing.Point(150, 38)
        Me.txt_Prd_ID.Name = "txt_Prd_ID"
        Me.txt_Prd_ID.Size = New System.Drawing.Size(275, 26)
        Me.txt_Prd_ID.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "ชื่อสินค้า :"
        '
        'Lbl_Prd_Name
        '
        Me.Lbl_Prd_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Prd_Name.Location = New System.Drawing.Point(150, 70)
        Me.Lbl_Prd_Name.Name = "Lbl_Prd_Name"
        Me.Lbl_Prd_Name.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Prd_Name.TabIndex = 4
        Me.Lbl_Prd_Name.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "หน่วย :"
        '
        'Lbl_Unit
        '
        Me.Lbl_Unit.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Unit.Location = New System.Drawing.Point(150, 102)
        Me.Lbl_Unit.Name = "Lbl_Unit"
        Me.Lbl_Unit.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Unit.TabIndex = 6
        Me.Lbl_Unit.Text = "-"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "จำนวน :"
        '
        'txt_Prd_Qty
        '
        Me.txt_Prd_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Prd_Qty.Location = New System.Drawing.Point(150, 134)
        Me.txt_Prd_Qty.Name = "txt_Prd_Qty"
        Me.txt_Prd_Qty.Size = New System.Drawing.Size(275, 26)
        Me.txt_Prd_Qty.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "ราคาขาย/หน่วย :"
        '
        'txt_Prc_Sale
        '
        Me.txt_Prc_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Prc_Sale.Location = New System.Drawing.Point(150, 166)
        Me.txt_Prc_Sale.Name = "txt_Prc_Sale"
        Me.txt_Prc_Sale.Size = New System.Drawing.Size(275, 26)
        Me.txt_Prc_Sale.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "ส่วนลด % :"
        '
        'txt_Prd_DisCount
        '
        Me.txt_Prd_DisCount.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Prd_DisCount.Location = New System.Drawing.Point(150, 198)
        Me.txt_Prd_DisCount.Name = "txt_Prd_DisCount"
        Me.txt_Prd_DisCount.Size = New System.Drawing.Size(275, 26)
        Me.txt_Prd_DisCount.TabIndex = 12
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 234)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "ล็อตสินค้า :"
        '
        'Combo_Lotid
        '
        Me.Combo_Lotid.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_Lotid.Location = New System.Drawing.Point(150, 230)
        Me.Combo_Lotid.Name = "Combo_Lotid"
        Me.Combo_Lotid.Size = New System.Drawing.Size(275, 26)
        Me.Combo_Lotid.TabIndex = 14
        '
        'btn_Confirm
        '
        Me.btn_Confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confirm.Appearance.Options.UseFont = True
        Me.btn_Confirm.Appearance.Options.UseForeColor = True
        Me.btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confirm.Location = New System.Drawing.Point(150, 268)
        Me.btn_Confirm.Name = "btn_Confirm"
        Me.btn_Confirm.Size = New System.Drawing.Size(130, 30)
        Me.btn_Confirm.TabIndex = 15
        Me.btn_Confirm.Text = "ยืนยัน"
        '
        'btn_Lot
        '
        Me.btn_Lot.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Lot.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Lot.Appearance.Options.UseFont = True
        Me.btn_Lot.Appearance.Options.UseForeColor = True
        Me.btn_Lot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Lot.Location = New System.Drawing.Point(295, 268)
        Me.btn_Lot.Name = "btn_Lot"
        Me.btn_Lot.Size = New System.Drawing.Size(130, 30)
        Me.btn_Lot.TabIndex = 16
        Me.btn_Lot.Text = "เลือกล็อต"
        '
        'frm_New_Sale_Prc_Selec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 312)
        Me.Controls.Add(Me.btn_Lot)
        Me.Controls.Add(Me.btn_Confirm)
        Me.Controls.Add(Me.Combo_Lotid)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txt_Prd_DisCount)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txt_Prc_Sale)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txt_Prd_Qty)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Lbl_Unit)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Lbl_Prd_Name)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txt_Prd_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_New_Sale_Prc_Selec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ขายสินค้า - ราคาขาย"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_ID As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Prd_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_Qty As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prc_Sale As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_DisCount As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Lotid As ComboBox
    Friend WithEvents btn_Confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Lot As DevExpress.XtraEditors.CheckButton
End Class
