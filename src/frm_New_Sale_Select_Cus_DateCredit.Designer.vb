<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Sale_Select_Cus_DateCredit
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
        Me.Lbl_Cus_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Name = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Mouney_Cerdit = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Credit_Date = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Po_Number = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_PO = New System.Windows.Forms.DateTimePicker()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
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
        Me.Lbl_Title.Text = "ขายเชื่อ - ส่งของ"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "รหัสลูกค้า :"
        '
        'Lbl_Cus_ID
        '
        Me.Lbl_Cus_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Cus_ID.Location = New System.Drawing.Point(150, 38)
        Me.Lbl_Cus_ID.Name = "Lbl_Cus_ID"
        Me.Lbl_Cus_ID.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Cus_ID.TabIndex = 2
        Me.Lbl_Cus_ID.Text = "-"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "ชื่อลูกค้า :"
        '
        'Lbl_Cus_Name
        '
        Me.Lbl_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Cus_Name.Location = New System.Drawing.Point(150, 70)
        Me.Lbl_Cus_Name.Name = "Lbl_Cus_Name"
        Me.Lbl_Cus_Name.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Cus_Name.TabIndex = 4
        Me.Lbl_Cus_Name.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "ยอดเงินเชื่อ :"
        '
        'Lbl_Mouney_Cerdit
        '
        Me.Lbl_Mouney_Cerdit.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Mouney_Cerdit.Location = New System.Drawing.Point(150, 102)
        Me.Lbl_Mouney_Cerdit.Name = "Lbl_Mouney_Cerdit"
        Me.Lbl_Mouney_Cerdit.Size = New System.Drawing.Size(275, 26)
        Me.Lbl_Mouney_Cerdit.TabIndex = 6
        Me.Lbl_Mouney_Cerdit.Text = "-"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "เครดิต (วัน) :"
        '
        'Txt_Credit_Date
        '
        Me.Txt_Credit_Date.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Credit_Date.Location = New System.Drawing.Point(150, 134)
        Me.Txt_Credit_Date.Name = "Txt_Credit_Date"
        Me.Txt_Credit_Date.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Credit_Date.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "วันครบกำหนดชำระ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.DateTimePicker1.Location = New System.Drawing.Point(150, 166)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(275, 26)
        Me.DateTimePicker1.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "เลขที่ใบสั่งซื้อ (PO) :"
        '
        'Txt_Po_Number
        '
        Me.Txt_Po_Number.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Po_Number.Location = New System.Drawing.Point(150, 198)
        Me.Txt_Po_Number.Name = "Txt_Po_Number"
        Me.Txt_Po_Number.Size = New System.Drawing.Size(275, 26)
        Me.Txt_Po_Number.TabIndex = 12
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 234)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "วันที่ใบสั่งซื้อ :"
        '
        'DateTimePicker2_PO
        '
        Me.DateTimePicker2_PO.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.DateTimePicker2_PO.Location = New System.Drawing.Point(150, 230)
        Me.DateTimePicker2_PO.Name = "DateTimePicker2_PO"
        Me.DateTimePicker2_PO.Size = New System.Drawing.Size(275, 26)
        Me.DateTimePicker2_PO.TabIndex = 14
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Location = New System.Drawing.Point(150, 268)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(130, 30)
        Me.Btn_Save.TabIndex = 15
        Me.Btn_Save.Text = "บันทึกส่งของ"
        '
        'frm_New_Sale_Select_Cus_DateCredit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 312)
        Me.Controls.Add(Me.Btn_Save)
        Me.Controls.Add(Me.DateTimePicker2_PO)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Txt_Po_Number)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.Txt_Credit_Date)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Lbl_Mouney_Cerdit)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Lbl_Cus_Name)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Lbl_Cus_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_New_Sale_Select_Cus_DateCredit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ขายเชื่อ - ส่งของ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Mouney_Cerdit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Credit_Date As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Po_Number As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_PO As DateTimePicker
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
End Class
