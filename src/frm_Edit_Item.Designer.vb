<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Edit_Item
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Edit_Item))
        Me.Lbl_Type = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Detail = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.Txt_Money = New System.Windows.Forms.TextBox()
        Me.Combo_Detail = New System.Windows.Forms.ComboBox()
        Me.Comb_Book_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'Lbl_Type
        '
        Me.Lbl_Type.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Type.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Type.Location = New System.Drawing.Point(159, 45)
        Me.Lbl_Type.Name = "Lbl_Type"
        Me.Lbl_Type.Size = New System.Drawing.Size(7, 19)
        Me.Lbl_Type.TabIndex = 103
        Me.Lbl_Type.Text = "-"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(46, 45)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(97, 18)
        Me.LabelControl7.TabIndex = 102
        Me.LabelControl7.Text = "ชนิดการบันทึก :"
        '
        'Lbl_Detail
        '
        Me.Lbl_Detail.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Detail.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Detail.Location = New System.Drawing.Point(429, 12)
        Me.Lbl_Detail.Name = "Lbl_Detail"
        Me.Lbl_Detail.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Detail.TabIndex = 101
        Me.Lbl_Detail.Text = "-"
        Me.Lbl_Detail.Visible = False
        '
        'Txt_Remark
        '
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(159, 209)
        Me.Txt_Remark.Multiline = True
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(682, 129)
        Me.Txt_Remark.TabIndex = 98
        '
        'Txt_Qty
        '
        Me.Txt_Qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty.Location = New System.Drawing.Point(159, 142)
        Me.Txt_Qty.Multiline = True
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(98, 26)
        Me.Txt_Qty.TabIndex = 97
        Me.Txt_Qty.Text = "1"
        Me.Txt_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Money
        '
        Me.Txt_Money.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money.Location = New System.Drawing.Point(159, 174)
        Me.Txt_Money.Multiline = True
        Me.Txt_Money.Name = "Txt_Money"
        Me.Txt_Money.Size = New System.Drawing.Size(98, 26)
        Me.Txt_Money.TabIndex = 96
        Me.Txt_Money.Text = "0.00"
        Me.Txt_Money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo_Detail
        '
        Me.Combo_Detail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Detail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Detail.BackColor = System.Drawing.Color.White
        Me.Combo_Detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Detail.ForeColor = System.Drawing.Color.Black
        Me.Combo_Detail.FormattingEnabled = True
        Me.Combo_Detail.Location = New System.Drawing.Point(159, 110)
        Me.Combo_Detail.Name = "Combo_Detail"
        Me.Combo_Detail.Size = New System.Drawing.Size(524, 26)
        Me.Combo_Detail.TabIndex = 95
        Me.Combo_Detail.Tag = ""
        Me.Combo_Detail.Text = "-"
        '
        'Comb_Book_Name
        '
        Me.Comb_Book_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Book_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Book_Name.BackColor = System.Drawing.Color.White
        Me.Comb_Book_Name.Enabled = False
        Me.Comb_Book_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Book_Name.ForeColor = System.Drawing.Color.Black
        Me.Comb_Book_Name.FormattingEnabled = True
        Me.Comb_Book_Name.Location = New System.Drawing.Point(159, 78)
        Me.Comb_Book_Name.Name = "Comb_Book_Name"
        Me.Comb_Book_Name.Size = New System.Drawing.Size(524, 26)
        Me.Comb_Book_Name.TabIndex = 94
        Me.Comb_Book_Name.Tag = ""
        Me.Comb_Book_Name.Text = "-"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(93, 145)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 18)
        Me.LabelControl1.TabIndex = 93
        Me.LabelControl1.Text = "จำนวน :"
        '
        'Lbl_ID
        '
        Me.Lbl_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ID.Location = New System.Drawing.Point(159, 12)
        Me.Lbl_ID.Name = "Lbl_ID"
        Me.Lbl_ID.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_ID.TabIndex = 92
        Me.Lbl_ID.Text = "-"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(81, 12)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl6.TabIndex = 91
        Me.LabelControl6.Text = "เลขที่บิล :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(74, 209)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl5.TabIndex = 90
        Me.LabelControl5.Text = "หมายเหตุ :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(44, 177)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(99, 18)
        Me.LabelControl4.TabIndex = 89
        Me.LabelControl4.Text = "ยอดเงิน/หน่วย :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(13, 113)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 18)
        Me.LabelControl3.TabIndex = 88
        Me.LabelControl3.Text = "รายการ/รายละเอียด :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(58, 78)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 18)
        Me.LabelControl2.TabIndex = 87
        Me.LabelControl2.Text = "ชื่อสมุดบัญชี :"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(508, 357)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(115, 32)
        Me.CheckButton1.TabIndex = 100
        Me.CheckButton1.Text = "ออก"
        '
        'Btn_Edit
        '
        Me.Btn_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit.Appearance.Options.UseFont = True
        Me.Btn_Edit.Appearance.Options.UseForeColor = True
        Me.Btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Edit.Image = CType(resources.GetObject("Btn_Edit.Image"), System.Drawing.Image)
        Me.Btn_Edit.Location = New System.Drawing.Point(356, 357)
        Me.Btn_Edit.Name = "Btn_Edit"
        Me.Btn_Edit.Size = New System.Drawing.Size(114, 32)
        Me.Btn_Edit.TabIndex = 99
        Me.Btn_Edit.Text = "แก้ไขข้อมูล"
        '
        'frm_Edit_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 404)
        Me.Controls.Add(Me.Lbl_Type)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Lbl_Detail)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.Btn_Edit)
        Me.Controls.Add(Me.Txt_Remark)
        Me.Controls.Add(Me.Txt_Qty)
        Me.Controls.Add(Me.Txt_Money)
        Me.Controls.Add(Me.Combo_Detail)
        Me.Controls.Add(Me.Comb_Book_Name)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Lbl_ID)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Edit_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ไขรายการ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Detail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Edit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Remark As TextBox
    Friend WithEvents Txt_Qty As TextBox
    Friend WithEvents Txt_Money As TextBox
    Friend WithEvents Combo_Detail As ComboBox
    Friend WithEvents Comb_Book_Name As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
