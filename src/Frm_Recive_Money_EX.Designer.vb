<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Recive_Money_EX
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
        Me.Txt_Pay_Bil_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EX_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo1_EM_Money = New System.Windows.Forms.ComboBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_BookNameControl = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_T_Price_Cycle = New System.Windows.Forms.TextBox()
        Me.Lbl_Bil_ID = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.Lbl_Title.Size = New System.Drawing.Size(760, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "ออกใบรับชำระค่างวด"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "เลขที่บิลรับชำระ :"
        '
        'Txt_Pay_Bil_ID
        '
        Me.Txt_Pay_Bil_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Pay_Bil_ID.Location = New System.Drawing.Point(150, 38)
        Me.Txt_Pay_Bil_ID.Name = "Txt_Pay_Bil_ID"
        Me.Txt_Pay_Bil_ID.Size = New System.Drawing.Size(595, 26)
        Me.Txt_Pay_Bil_ID.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "วันที่รับชำระ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.DateTimePicker1.Location = New System.Drawing.Point(150, 70)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(595, 26)
        Me.DateTimePicker1.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "เลขที่สัญญา :"
        '
        'Txt_EX_ID
        '
        Me.Txt_EX_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_EX_ID.Location = New System.Drawing.Point(150, 102)
        Me.Txt_EX_ID.Name = "Txt_EX_ID"
        Me.Txt_EX_ID.Size = New System.Drawing.Size(595, 26)
        Me.Txt_EX_ID.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "รหัสลูกค้า :"
        '
        'Txt_Cus_ID
        '
        Me.Txt_Cus_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Cus_ID.Location = New System.Drawing.Point(150, 134)
        Me.Txt_Cus_ID.Name = "Txt_Cus_ID"
        Me.Txt_Cus_ID.Size = New System.Drawing.Size(595, 26)
        Me.Txt_Cus_ID.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "ชื่อลูกค้า :"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(150, 166)
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(595, 26)
        Me.Txt_Cus_Name.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "รหัสพนักงานขาย :"
        '
        'Txt_EM_ID
        '
        Me.Txt_EM_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_EM_ID.Location = New System.Drawing.Point(150, 198)
        Me.Txt_EM_ID.Name = "Txt_EM_ID"
        Me.Txt_EM_ID.Size = New System.Drawing.Size(595, 26)
        Me.Txt_EM_ID.TabIndex = 12
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 234)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "ชื่อพนักงานขาย :"
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_EM_Name.Location = New System.Drawing.Point(150, 230)
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New System.Drawing.Size(595, 26)
        Me.Txt_EM_Name.TabIndex = 14
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(12, 266)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "ผู้รับเงิน :"
        '
        'Combo1_EM_Money
        '
        Me.Combo1_EM_Money.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo1_EM_Money.Location = New System.Drawing.Point(150, 262)
        Me.Combo1_EM_Money.Name = "Combo1_EM_Money"
        Me.Combo1_EM_Money.Size = New System.Drawing.Size(595, 26)
        Me.Combo1_EM_Money.TabIndex = 16
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(12, 298)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "บัญชีควบคุม :"
        '
        'Combo_BookNameControl
        '
        Me.Combo_BookNameControl.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_BookNameControl.Location = New System.Drawing.Point(150, 294)
        Me.Combo_BookNameControl.Name = "Combo_BookNameControl"
        Me.Combo_BookNameControl.Size = New System.Drawing.Size(595, 26)
        Me.Combo_BookNameControl.TabIndex = 18
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(12, 330)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "ยอดรับชำระ :"
        '
        'Txt_T_Price_Cycle
        '
        Me.Txt_T_Price_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_T_Price_Cycle.Location = New System.Drawing.Point(150, 326)
        Me.Txt_T_Price_Cycle.Name = "Txt_T_Price_Cycle"
        Me.Txt_T_Price_Cycle.Size = New System.Drawing.Size(595, 26)
        Me.Txt_T_Price_Cycle.TabIndex = 20
        '
        'Lbl_Bil_ID
        '
        Me.Lbl_Bil_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Bil_ID.Location = New System.Drawing.Point(150, 358)
        Me.Lbl_Bil_ID.Name = "Lbl_Bil_ID"
        Me.Lbl_Bil_ID.Size = New System.Drawing.Size(595, 26)
        Me.Lbl_Bil_ID.TabIndex = 21
        Me.Lbl_Bil_ID.Text = "0.00"
        Me.Lbl_Bil_ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_Bil_ID.Visible = False
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.Location = New System.Drawing.Point(150, 396)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(130, 30)
        Me.btn_Save.TabIndex = 22
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'ListView1
        '
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(6, 440)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(748, 240)
        Me.ListView1.TabIndex = 50
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ลำดับ"
        Me.ColumnHeader1.Width = 60
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "งวดที่"
        Me.ColumnHeader2.Width = 60
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "วันที่ครบกำหนด"
        Me.ColumnHeader3.Width = 160
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ยอดเต็ม"
        Me.ColumnHeader4.Width = 110
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ค่างวด"
        Me.ColumnHeader5.Width = 110
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ยอดสุทธิ"
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "สถานะ"
        Me.ColumnHeader7.Width = 100
        '
        'Frm_Recive_Money_EX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 686)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.Lbl_Bil_ID)
        Me.Controls.Add(Me.Txt_T_Price_Cycle)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.Combo_BookNameControl)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.Combo1_EM_Money)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.Txt_EM_Name)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Txt_EM_ID)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Txt_Cus_Name)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.Txt_Cus_ID)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Txt_EX_ID)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Txt_Pay_Bil_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "Frm_Recive_Money_EX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ออกใบรับชำระค่างวด"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Pay_Bil_ID As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EX_ID As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_ID As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Name As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_ID As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_Name As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo1_EM_Money As ComboBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_BookNameControl As ComboBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_T_Price_Cycle As TextBox
    Friend WithEvents Lbl_Bil_ID As Label
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
End Class
