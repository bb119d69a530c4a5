<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Rcv_Prc_Selec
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
        Me.Txt_New_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_New_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prc_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Oln_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Oln_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_AVG_Prc_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Lotid = New System.Windows.Forms.ComboBox()
        Me.btn_Confirm = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Confirm_Edit = New DevExpress.XtraEditors.CheckButton()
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
        Me.Lbl_Title.Text = "รับสินค้าเข้า - ราคาทุน"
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
        Me.LabelControl4.Text = "จำนวนรับเข้า :"
        '
        'Txt_New_Qty
        '
        Me.Txt_New_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_New_Qty.Location = New System.Drawing.Point(150, 134)
        Me.Txt_New_Qty.Name = "Txt_New_Qty"
        Me.Txt_New_Qty.Size = New System.Drawing.Size(275, 26)
        Me.Txt_New_Qty.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "ราคาทุน/หน่วย :"
        '
        'Txt_New_Cos
        '
        Me.Txt_New_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_New_Cos.Location = New System.Drawing.Point(150, 166)
        Me.Txt_New_Cos.Name = "Txt_New_Cos"
        Me.Txt_New_Cos.Size = New System.Drawing.Size(275, 26)
        Me.Txt_New_Cos.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "ราคาขาย :"
        '
        'txt_Prc_Sale
        '
        Me.txt_Prc_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Prc_Sale.Location = New System.Drawing.Point(150, 198)
        Me.txt_Prc_Sale.Name = "txt_Prc_Sale"
        Me.txt_Prc_Sale.Size = New System.Drawing.Size(275, 26)
        Me.txt_Prc_Sale.TabIndex = 12
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 234)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "จำนวนรับเดิมรวม :"
        '
        'Txt_Total_Oln_Qty
        '
        Me.Txt_Total_Oln_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Total_Oln_Qty.Location = New System.Drawing.Point(150, 230)
        Me.Txt_Total_Oln_Qty.Name = "Txt_Total_Oln_Qty"
        Me.Txt_Total_Oln_Qty.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Total_Oln_Qty.TabIndex = 14
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(12, 266)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "ทุนรับเดิมรวม :"
        '
        'Txt_Total_Oln_Cos
        '
        Me.Txt_Total_Oln_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Total_Oln_Cos.Location = New System.Drawing.Point(150, 262)
        Me.Txt_Total_Oln_Cos.Name = "Txt_Total_Oln_Cos"
        Me.Txt_Total_Oln_Cos.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Total_Oln_Cos.TabIndex = 16
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(12, 298)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "ทุนเฉลี่ย :"
        '
        'txt_AVG_Prc_Cos
        '
        Me.txt_AVG_Prc_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_AVG_Prc_Cos.Location = New System.Drawing.Point(150, 294)
        Me.txt_AVG_Prc_Cos.Name = "txt_AVG_Prc_Cos"
        Me.txt_AVG_Prc_Cos.Size = New System.Drawing.Size(275, 26)
        Me.txt_AVG_Prc_Cos.TabIndex = 18
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(12, 330)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "ล็อตสินค้า :"
        '
        'Combo_Lotid
        '
        Me.Combo_Lotid.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_Lotid.Location = New System.Drawing.Point(150, 326)
        Me.Combo_Lotid.Name = "Combo_Lotid"
        Me.Combo_Lotid.Size = New System.Drawing.Size(275, 26)
        Me.Combo_Lotid.TabIndex = 20
        '
        'btn_Confirm
        '
        Me.btn_Confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confirm.Appearance.Options.UseFont = True
        Me.btn_Confirm.Appearance.Options.UseForeColor = True
        Me.btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confirm.Location = New System.Drawing.Point(150, 364)
        Me.btn_Confirm.Name = "btn_Confirm"
        Me.btn_Confirm.Size = New System.Drawing.Size(130, 30)
        Me.btn_Confirm.TabIndex = 21
        Me.btn_Confirm.Text = "ยืนยัน"
        '
        'btn_Confirm_Edit
        '
        Me.btn_Confirm_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Confirm_Edit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confirm_Edit.Appearance.Options.UseFont = True
        Me.btn_Confirm_Edit.Appearance.Options.UseForeColor = True
        Me.btn_Confirm_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confirm_Edit.Visible = False
        Me.btn_Confirm_Edit.Location = New System.Drawing.Point(150, 364)
        Me.btn_Confirm_Edit.Name = "btn_Confirm_Edit"
        Me.btn_Confirm_Edit.Size = New System.Drawing.Size(130, 30)
        Me.btn_Confirm_Edit.TabIndex = 22
        Me.btn_Confirm_Edit.Text = "ยืนยันแก้ไข"
        '
        'btn_Lot
        '
        Me.btn_Lot.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Lot.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Lot.Appearance.Options.UseFont = True
        Me.btn_Lot.Appearance.Options.UseForeColor = True
        Me.btn_Lot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Lot.Location = New System.Drawing.Point(430, 364)
        Me.btn_Lot.Name = "btn_Lot"
        Me.btn_Lot.Size = New System.Drawing.Size(130, 30)
        Me.btn_Lot.TabIndex = 23
        Me.btn_Lot.Text = "เลือกล็อต"
        '
        'frm_New_Rcv_Prc_Selec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 408)
        Me.Controls.Add(Me.btn_Lot)
        Me.Controls.Add(Me.btn_Confirm_Edit)
        Me.Controls.Add(Me.btn_Confirm)
        Me.Controls.Add(Me.Combo_Lotid)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txt_AVG_Prc_Cos)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.Txt_Total_Oln_Cos)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.Txt_Total_Oln_Qty)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txt_Prc_Sale)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Txt_New_Cos)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.Txt_New_Qty)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Lbl_Unit)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Lbl_Prd_Name)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txt_Prd_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_New_Rcv_Prc_Selec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รับสินค้าเข้า - ราคาทุน"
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
    Friend WithEvents Txt_New_Qty As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_New_Cos As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prc_Sale As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Oln_Qty As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Oln_Cos As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_AVG_Prc_Cos As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Lotid As ComboBox
    Friend WithEvents btn_Confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Confirm_Edit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Lot As DevExpress.XtraEditors.CheckButton
End Class
