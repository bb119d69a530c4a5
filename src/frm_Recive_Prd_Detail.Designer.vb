<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Recive_Prd_Detail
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
        Me.txt_Recive_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Cos_Vat = New System.Windows.Forms.TextBox()
        Me.Chk_Qty = New System.Windows.Forms.CheckBox()
        Me.Chk_Cos = New System.Windows.Forms.CheckBox()
        Me.Chk_Sale = New System.Windows.Forms.CheckBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Name = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Address = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_DL_Email = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Dl_Tax_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_ReturnRecive = New DevExpress.XtraEditors.CheckButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.Lbl_Title.Size = New System.Drawing.Size(900, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "รายละเอียดใบรับสินค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "เลขที่ใบรับสินค้า :"
        '
        'txt_Recive_ID
        '
        Me.txt_Recive_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Recive_ID.Location = New System.Drawing.Point(150, 38)
        Me.txt_Recive_ID.Name = "txt_Recive_ID"
        Me.txt_Recive_ID.Size = New System.Drawing.Size(290, 26)
        Me.txt_Recive_ID.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "วันที่รับ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.DateTimePicker1.Location = New System.Drawing.Point(150, 70)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(290, 26)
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
        Me.LabelControl3.Text = "จำนวนรวม :"
        '
        'txt_Total_Qty
        '
        Me.txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Total_Qty.Location = New System.Drawing.Point(150, 102)
        Me.txt_Total_Qty.Name = "txt_Total_Qty"
        Me.txt_Total_Qty.Size = New System.Drawing.Size(290, 26)
        Me.txt_Total_Qty.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "ทุนรวม :"
        '
        'txt_Total_Cos
        '
        Me.txt_Total_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Total_Cos.Location = New System.Drawing.Point(150, 134)
        Me.txt_Total_Cos.Name = "txt_Total_Cos"
        Me.txt_Total_Cos.Size = New System.Drawing.Size(290, 26)
        Me.txt_Total_Cos.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "ภาษีมูลค่าเพิ่ม :"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Vat.Location = New System.Drawing.Point(150, 166)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(290, 26)
        Me.Txt_Vat.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "ทุนรวมภาษี :"
        '
        'txt_Total_Cos_Vat
        '
        Me.txt_Total_Cos_Vat.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Total_Cos_Vat.Location = New System.Drawing.Point(150, 198)
        Me.txt_Total_Cos_Vat.Name = "txt_Total_Cos_Vat"
        Me.txt_Total_Cos_Vat.Size = New System.Drawing.Size(290, 26)
        Me.txt_Total_Cos_Vat.TabIndex = 12
        '
        'Chk_Qty
        '
        Me.Chk_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Qty.Location = New System.Drawing.Point(150, 230)
        Me.Chk_Qty.Name = "Chk_Qty"
        Me.Chk_Qty.Size = New System.Drawing.Size(290, 26)
        Me.Chk_Qty.TabIndex = 13
        Me.Chk_Qty.Text = "คืนจำนวนสินค้าออกจากสต๊อก"
        Me.Chk_Qty.Visible = False
        '
        'Chk_Cos
        '
        Me.Chk_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Cos.Location = New System.Drawing.Point(150, 262)
        Me.Chk_Cos.Name = "Chk_Cos"
        Me.Chk_Cos.Size = New System.Drawing.Size(290, 26)
        Me.Chk_Cos.TabIndex = 14
        Me.Chk_Cos.Text = "ราคาทุน"
        Me.Chk_Cos.Visible = False
        '
        'Chk_Sale
        '
        Me.Chk_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Sale.Location = New System.Drawing.Point(150, 294)
        Me.Chk_Sale.Name = "Chk_Sale"
        Me.Chk_Sale.Size = New System.Drawing.Size(290, 26)
        Me.Chk_Sale.TabIndex = 15
        Me.Chk_Sale.Text = "ราคาขาย"
        Me.Chk_Sale.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(460, 42)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 16
        Me.LabelControl7.Text = "รหัสผู้จำหน่าย :"
        '
        'Lbl_DL_id
        '
        Me.Lbl_DL_id.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_DL_id.Location = New System.Drawing.Point(600, 38)
        Me.Lbl_DL_id.Name = "Lbl_DL_id"
        Me.Lbl_DL_id.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_DL_id.TabIndex = 17
        Me.Lbl_DL_id.Text = "-"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(460, 74)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "ชื่อผู้จำหน่าย :"
        '
        'Lbl_DL_Name
        '
        Me.Lbl_DL_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_DL_Name.Location = New System.Drawing.Point(600, 70)
        Me.Lbl_DL_Name.Name = "Lbl_DL_Name"
        Me.Lbl_DL_Name.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_DL_Name.TabIndex = 19
        Me.Lbl_DL_Name.Text = "-"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(460, 106)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "ที่อยู่ :"
        '
        'Lbl_DL_Address
        '
        Me.Lbl_DL_Address.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_DL_Address.Location = New System.Drawing.Point(600, 102)
        Me.Lbl_DL_Address.Name = "Lbl_DL_Address"
        Me.Lbl_DL_Address.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_DL_Address.TabIndex = 21
        Me.Lbl_DL_Address.Text = "-"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(460, 138)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl10.TabIndex = 22
        Me.LabelControl10.Text = "ที่อยู่ (ต่อ) :"
        '
        'Lbl_DL_Address2
        '
        Me.Lbl_DL_Address2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_DL_Address2.Location = New System.Drawing.Point(600, 134)
        Me.Lbl_DL_Address2.Name = "Lbl_DL_Address2"
        Me.Lbl_DL_Address2.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_DL_Address2.TabIndex = 23
        Me.Lbl_DL_Address2.Text = "-"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(460, 170)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl11.TabIndex = 24
        Me.LabelControl11.Text = "เบอร์โทร :"
        '
        'Lbl_DL_Phone
        '
        Me.Lbl_DL_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_DL_Phone.Location = New System.Drawing.Point(600, 166)
        Me.Lbl_DL_Phone.Name = "Lbl_DL_Phone"
        Me.Lbl_DL_Phone.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_DL_Phone.TabIndex = 25
        Me.Lbl_DL_Phone.Text = "-"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(460, 202)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Email :"
        '
        'Lbl_DL_Email
        '
        Me.Lbl_DL_Email.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_DL_Email.Location = New System.Drawing.Point(600, 198)
        Me.Lbl_DL_Email.Name = "Lbl_DL_Email"
        Me.Lbl_DL_Email.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_DL_Email.TabIndex = 27
        Me.Lbl_DL_Email.Text = "-"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(460, 234)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl13.TabIndex = 28
        Me.LabelControl13.Text = "เลขผู้เสียภาษี :"
        '
        'Lbl_Dl_Tax_ID
        '
        Me.Lbl_Dl_Tax_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Dl_Tax_ID.Location = New System.Drawing.Point(600, 230)
        Me.Lbl_Dl_Tax_ID.Name = "Lbl_Dl_Tax_ID"
        Me.Lbl_Dl_Tax_ID.Size = New System.Drawing.Size(290, 26)
        Me.Lbl_Dl_Tax_ID.TabIndex = 29
        Me.Lbl_Dl_Tax_ID.Text = "-"
        '
        'Btn_ReturnRecive
        '
        Me.Btn_ReturnRecive.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_ReturnRecive.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_ReturnRecive.Appearance.Options.UseFont = True
        Me.Btn_ReturnRecive.Appearance.Options.UseForeColor = True
        Me.Btn_ReturnRecive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ReturnRecive.Visible = False
        Me.Btn_ReturnRecive.Location = New System.Drawing.Point(150, 332)
        Me.Btn_ReturnRecive.Name = "Btn_ReturnRecive"
        Me.Btn_ReturnRecive.Size = New System.Drawing.Size(130, 30)
        Me.Btn_ReturnRecive.TabIndex = 30
        Me.Btn_ReturnRecive.Text = "RETURN Recive"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(6, 376)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(888, 260)
        Me.ListView1.TabIndex = 50
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ลำดับ"
        Me.ColumnHeader1.Width = 50
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รหัสสินค้า"
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ชื่อสินค้า"
        Me.ColumnHeader3.Width = 260
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "หน่วย"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "จำนวน"
        Me.ColumnHeader5.Width = 90
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ราคาทุน"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ราคาขาย"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "ทุนรวม"
        Me.ColumnHeader8.Width = 100
        '
        'frm_Recive_Prd_Detail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 642)
        Me.Controls.Add(Me.Btn_ReturnRecive)
        Me.Controls.Add(Me.Lbl_Dl_Tax_ID)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.Lbl_DL_Email)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.Lbl_DL_Phone)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.Lbl_DL_Address2)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.Lbl_DL_Address)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.Lbl_DL_Name)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.Lbl_DL_id)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Chk_Sale)
        Me.Controls.Add(Me.Chk_Cos)
        Me.Controls.Add(Me.Chk_Qty)
        Me.Controls.Add(Me.txt_Total_Cos_Vat)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Txt_Vat)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txt_Total_Cos)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txt_Total_Qty)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txt_Recive_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Recive_Prd_Detail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายละเอียดใบรับสินค้า"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Recive_ID As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Qty As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Cos As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Vat As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Cos_Vat As TextBox
    Friend WithEvents Chk_Qty As CheckBox
    Friend WithEvents Chk_Cos As CheckBox
    Friend WithEvents Chk_Sale As CheckBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DL_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DL_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DL_Address As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DL_Address2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DL_Phone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_DL_Email As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Dl_Tax_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_ReturnRecive As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
End Class
