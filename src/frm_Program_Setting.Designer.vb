<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Program_Setting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Program_Setting))
        Me.Chk_Select = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Delete = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Click = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_Integer_Mount = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat_Persen = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Token_Line = New System.Windows.Forms.TextBox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Sale_Number = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Autosave_frmSale = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_InvoiceID = New System.Windows.Forms.TextBox()
        Me.Txt_Number_Billng = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Number_Recive = New System.Windows.Forms.TextBox()
        Me.Txt_Number_Bill = New System.Windows.Forms.TextBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Number_Order = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox_print_waranty = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Check_print_waranty = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.Vat_Type = New System.Windows.Forms.ComboBox()
        Me.Combo_Print_qty = New System.Windows.Forms.ComboBox()
        Me.Lbl_Print_qty = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Print_Remark_to_Receipe = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.TextBox()
        Me.Chk_Print_Reclipe_PK = New DevExpress.XtraEditors.CheckEdit()
        Me.Combo_Type_Print = New System.Windows.Forms.ComboBox()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Update = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txt_Userid_line = New System.Windows.Forms.TextBox()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Register_Line = New System.Windows.Forms.LinkLabel()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Chk_Start_Full_Frm_New_Sale = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Menu_Skin = New System.Windows.Forms.ComboBox()
        CType(Me.Chk_Select.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Delete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Click.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Integer_Mount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.Chk_Autosave_frmSale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox_print_waranty.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check_print_waranty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Print_Remark_to_Receipe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Print_Reclipe_PK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Chk_Start_Full_Frm_New_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chk_Select
        '
        Me.Chk_Select.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Select.Location = New System.Drawing.Point(329, 27)
        Me.Chk_Select.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Select.Name = "Chk_Select"
        Me.Chk_Select.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Select.Properties.Appearance.Options.UseFont = True
        Me.Chk_Select.Properties.Caption = "  เปิดเสียง เลือกรายการ ข้อมูล"
        Me.Chk_Select.Size = New System.Drawing.Size(246, 20)
        Me.Chk_Select.TabIndex = 3
        '
        'Chk_Delete
        '
        Me.Chk_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Delete.Location = New System.Drawing.Point(177, 25)
        Me.Chk_Delete.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Delete.Name = "Chk_Delete"
        Me.Chk_Delete.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Delete.Properties.Appearance.Options.UseFont = True
        Me.Chk_Delete.Properties.Caption = "  เปิดเสียง ลบข้อมูล"
        Me.Chk_Delete.Size = New System.Drawing.Size(194, 20)
        Me.Chk_Delete.TabIndex = 1
        '
        'Chk_Click
        '
        Me.Chk_Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Click.Location = New System.Drawing.Point(30, 25)
        Me.Chk_Click.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Click.Name = "Chk_Click"
        Me.Chk_Click.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Click.Properties.Appearance.Options.UseFont = True
        Me.Chk_Click.Properties.Caption = "  เปิดเสียง คลิ๊ก"
        Me.Chk_Click.Size = New System.Drawing.Size(140, 20)
        Me.Chk_Click.TabIndex = 0
        '
        'Chk_Integer_Mount
        '
        Me.Chk_Integer_Mount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Integer_Mount.Location = New System.Drawing.Point(26, 161)
        Me.Chk_Integer_Mount.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Integer_Mount.Name = "Chk_Integer_Mount"
        Me.Chk_Integer_Mount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Chk_Integer_Mount.Properties.Appearance.Options.UseFont = True
        Me.Chk_Integer_Mount.Properties.Caption = "ปัดยอดรวมเงินในใบเสร็จ เป็นจำนวนเต็ม"
        Me.Chk_Integer_Mount.Size = New System.Drawing.Size(321, 20)
        Me.Chk_Integer_Mount.TabIndex = 50
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(411, 132)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl12.TabIndex = 47
        Me.LabelControl12.Text = "%"
        Me.LabelControl12.Visible = False
        '
        'Txt_Vat_Persen
        '
        Me.Txt_Vat_Persen.BackColor = System.Drawing.Color.White
        Me.Txt_Vat_Persen.Enabled = False
        Me.Txt_Vat_Persen.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat_Persen.Location = New System.Drawing.Point(335, 130)
        Me.Txt_Vat_Persen.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Vat_Persen.Name = "Txt_Vat_Persen"
        Me.Txt_Vat_Persen.Size = New System.Drawing.Size(69, 23)
        Me.Txt_Vat_Persen.TabIndex = 47
        Me.Txt_Vat_Persen.Text = "7"
        Me.Txt_Vat_Persen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Vat_Persen.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(454, 65)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(189, 16)
        Me.LabelControl1.TabIndex = 46
        Me.LabelControl1.Text = "**ส่งข้อความแจ้งเมื่อเปิดบิลขาย**"
        '
        'Txt_Token_Line
        '
        Me.Txt_Token_Line.BackColor = System.Drawing.Color.White
        Me.Txt_Token_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Token_Line.Location = New System.Drawing.Point(185, 128)
        Me.Txt_Token_Line.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Token_Line.Name = "Txt_Token_Line"
        Me.Txt_Token_Line.Size = New System.Drawing.Size(457, 23)
        Me.Txt_Token_Line.TabIndex = 45
        Me.Txt_Token_Line.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Txt_Sale_Number)
        Me.GroupControl4.Controls.Add(Me.LabelControl6)
        Me.GroupControl4.Controls.Add(Me.LabelControl5)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.Chk_Autosave_frmSale)
        Me.GroupControl4.Location = New System.Drawing.Point(13, 15)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(370, 166)
        Me.GroupControl4.TabIndex = 5
        Me.GroupControl4.Text = "ตั้งค่าทั้วไป"
        '
        'Txt_Sale_Number
        '
        Me.Txt_Sale_Number.BackColor = System.Drawing.Color.White
        Me.Txt_Sale_Number.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sale_Number.Location = New System.Drawing.Point(84, 105)
        Me.Txt_Sale_Number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Sale_Number.Name = "Txt_Sale_Number"
        Me.Txt_Sale_Number.Size = New System.Drawing.Size(69, 23)
        Me.Txt_Sale_Number.TabIndex = 46
        Me.Txt_Sale_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(215, 81)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl6.TabIndex = 38
        Me.LabelControl6.Text = "ลำดับ"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(182, 81)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(7, 13)
        Me.LabelControl5.TabIndex = 37
        Me.LabelControl5.Text = "ปี"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(40, 81)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl4.TabIndex = 36
        Me.LabelControl4.Text = "อักษรเช่น (SA  SV IV)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(162, 108)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "-60-00001"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(19, 108)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl2.TabIndex = 34
        Me.LabelControl2.Text = "เลขที่ขาย"
        '
        'Chk_Autosave_frmSale
        '
        Me.Chk_Autosave_frmSale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Autosave_frmSale.Location = New System.Drawing.Point(27, 41)
        Me.Chk_Autosave_frmSale.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Autosave_frmSale.Name = "Chk_Autosave_frmSale"
        Me.Chk_Autosave_frmSale.Properties.Caption = "บันทึกข้อมูอัตโมัติ เมือมีการแก้ไขข้อมูลในหน้าบริการ"
        Me.Chk_Autosave_frmSale.Size = New System.Drawing.Size(321, 20)
        Me.Chk_Autosave_frmSale.TabIndex = 3
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.XtraScrollableControl1)
        Me.GroupControl5.Controls.Add(Me.btn_Update)
        Me.GroupControl5.Controls.Add(Me.GroupBox3)
        Me.GroupControl5.Controls.Add(Me.GroupBox2)
        Me.GroupControl5.Location = New System.Drawing.Point(13, 15)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1287, 622)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "ตั้งค่าตัวโปรแกรม"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.GroupBox1)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupBox4)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(5, 27)
        Me.XtraScrollableControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(574, 506)
        Me.XtraScrollableControl1.TabIndex = 71
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl32)
        Me.GroupBox1.Controls.Add(Me.LabelControl33)
        Me.GroupBox1.Controls.Add(Me.LabelControl34)
        Me.GroupBox1.Controls.Add(Me.LabelControl35)
        Me.GroupBox1.Controls.Add(Me.LabelControl36)
        Me.GroupBox1.Controls.Add(Me.Txt_InvoiceID)
        Me.GroupBox1.Controls.Add(Me.Txt_Number_Billng)
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.LabelControl24)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.LabelControl25)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.LabelControl26)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl27)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.LabelControl28)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Number_Recive)
        Me.GroupBox1.Controls.Add(Me.Txt_Number_Bill)
        Me.GroupBox1.Controls.Add(Me.LabelControl19)
        Me.GroupBox1.Controls.Add(Me.LabelControl17)
        Me.GroupBox1.Controls.Add(Me.LabelControl20)
        Me.GroupBox1.Controls.Add(Me.LabelControl16)
        Me.GroupBox1.Controls.Add(Me.LabelControl21)
        Me.GroupBox1.Controls.Add(Me.LabelControl15)
        Me.GroupBox1.Controls.Add(Me.LabelControl22)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.LabelControl23)
        Me.GroupBox1.Controls.Add(Me.Txt_Number_Order)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(23, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(503, 175)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ตั้งค่าอักษรนำหน้าเลขที่เอกสาร"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(26, 146)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl32.TabIndex = 65
        Me.LabelControl32.Text = "เลขที่ใบกำกับภาษี"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(399, 146)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl33.TabIndex = 66
        Me.LabelControl33.Text = "-610000001"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(149, 146)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl34.TabIndex = 67
        Me.LabelControl34.Text = "เช่น (IV65 IV66)"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(264, 146)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl35.TabIndex = 68
        Me.LabelControl35.Text = "ปี"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(279, 146)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl36.TabIndex = 69
        Me.LabelControl36.Text = "ลำดับ"
        '
        'Txt_InvoiceID
        '
        Me.Txt_InvoiceID.BackColor = System.Drawing.Color.White
        Me.Txt_InvoiceID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_InvoiceID.Location = New System.Drawing.Point(321, 143)
        Me.Txt_InvoiceID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_InvoiceID.Name = "Txt_InvoiceID"
        Me.Txt_InvoiceID.Size = New System.Drawing.Size(69, 23)
        Me.Txt_InvoiceID.TabIndex = 70
        Me.Txt_InvoiceID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Number_Billng
        '
        Me.Txt_Number_Billng.BackColor = System.Drawing.Color.White
        Me.Txt_Number_Billng.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Number_Billng.Location = New System.Drawing.Point(321, 81)
        Me.Txt_Number_Billng.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Number_Billng.Name = "Txt_Number_Billng"
        Me.Txt_Number_Billng.Size = New System.Drawing.Size(69, 23)
        Me.Txt_Number_Billng.TabIndex = 64
        Me.Txt_Number_Billng.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(48, 27)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl18.TabIndex = 47
        Me.LabelControl18.Text = "เลขที่ใบสั่งชื้อ"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(279, 85)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl24.TabIndex = 63
        Me.LabelControl24.Text = "ลำดับ"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(26, 115)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl11.TabIndex = 34
        Me.LabelControl11.Text = "เลขที่ใบขายสินค้า"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(264, 85)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl25.TabIndex = 62
        Me.LabelControl25.Text = "ปี"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(399, 115)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl10.TabIndex = 35
        Me.LabelControl10.Text = "-61-00001"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(149, 85)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl26.TabIndex = 61
        Me.LabelControl26.Text = "เช่น (BL BR)"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(149, 115)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl9.TabIndex = 36
        Me.LabelControl9.Text = "เช่น (SA  SV IV)"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(399, 85)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl27.TabIndex = 60
        Me.LabelControl27.Text = "-61-00001"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(264, 115)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl8.TabIndex = 37
        Me.LabelControl8.Text = "ปี"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(26, 85)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl28.TabIndex = 59
        Me.LabelControl28.Text = "เลขที่ใบเบิกสินค้า"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(279, 115)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl7.TabIndex = 38
        Me.LabelControl7.Text = "ลำดับ"
        '
        'Txt_Number_Recive
        '
        Me.Txt_Number_Recive.BackColor = System.Drawing.Color.White
        Me.Txt_Number_Recive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Number_Recive.Location = New System.Drawing.Point(321, 51)
        Me.Txt_Number_Recive.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Number_Recive.Name = "Txt_Number_Recive"
        Me.Txt_Number_Recive.Size = New System.Drawing.Size(69, 23)
        Me.Txt_Number_Recive.TabIndex = 58
        Me.Txt_Number_Recive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Number_Bill
        '
        Me.Txt_Number_Bill.BackColor = System.Drawing.Color.White
        Me.Txt_Number_Bill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Number_Bill.Location = New System.Drawing.Point(321, 112)
        Me.Txt_Number_Bill.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Number_Bill.Name = "Txt_Number_Bill"
        Me.Txt_Number_Bill.Size = New System.Drawing.Size(69, 23)
        Me.Txt_Number_Bill.TabIndex = 46
        Me.Txt_Number_Bill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(279, 55)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl19.TabIndex = 57
        Me.LabelControl19.Text = "ลำดับ"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(399, 27)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl17.TabIndex = 48
        Me.LabelControl17.Text = "-61-00001"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(264, 55)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl20.TabIndex = 56
        Me.LabelControl20.Text = "ปี"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(149, 27)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl16.TabIndex = 49
        Me.LabelControl16.Text = "เช่น (OR PO OD)"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(149, 55)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl21.TabIndex = 55
        Me.LabelControl21.Text = "เช่น (RC RV)"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(264, 27)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl15.TabIndex = 50
        Me.LabelControl15.Text = "ปี"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(399, 55)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl22.TabIndex = 54
        Me.LabelControl22.Text = "-61-00001"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(279, 27)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl14.TabIndex = 51
        Me.LabelControl14.Text = "ลำดับ"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(33, 56)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl23.TabIndex = 53
        Me.LabelControl23.Text = "เลขที่ใบรับสินค้า"
        '
        'Txt_Number_Order
        '
        Me.Txt_Number_Order.BackColor = System.Drawing.Color.White
        Me.Txt_Number_Order.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Number_Order.Location = New System.Drawing.Point(321, 23)
        Me.Txt_Number_Order.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Number_Order.Name = "Txt_Number_Order"
        Me.Txt_Number_Order.Size = New System.Drawing.Size(69, 23)
        Me.Txt_Number_Order.TabIndex = 52
        Me.Txt_Number_Order.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox_print_waranty)
        Me.GroupBox4.Controls.Add(Me.LabelControl31)
        Me.GroupBox4.Controls.Add(Me.Vat_Type)
        Me.GroupBox4.Controls.Add(Me.Combo_Print_qty)
        Me.GroupBox4.Controls.Add(Me.Lbl_Print_qty)
        Me.GroupBox4.Controls.Add(Me.Chk_Print_Remark_to_Receipe)
        Me.GroupBox4.Controls.Add(Me.LabelControl30)
        Me.GroupBox4.Controls.Add(Me.Txt_Remark)
        Me.GroupBox4.Controls.Add(Me.Chk_Print_Reclipe_PK)
        Me.GroupBox4.Controls.Add(Me.Combo_Type_Print)
        Me.GroupBox4.Controls.Add(Me.LabelControl29)
        Me.GroupBox4.Controls.Add(Me.Txt_Vat_Persen)
        Me.GroupBox4.Controls.Add(Me.LabelControl12)
        Me.GroupBox4.Controls.Add(Me.Chk_Integer_Mount)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(23, 187)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(500, 550)
        Me.GroupBox4.TabIndex = 68
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "2. ตั้งค่าการพิมพ์ใบเสร็จ"
        '
        'GroupBox_print_waranty
        '
        Me.GroupBox_print_waranty.Controls.Add(Me.DataGridView1)
        Me.GroupBox_print_waranty.Controls.Add(Me.Check_print_waranty)
        Me.GroupBox_print_waranty.Location = New System.Drawing.Point(26, 260)
        Me.GroupBox_print_waranty.Name = "GroupBox_print_waranty"
        Me.GroupBox_print_waranty.Size = New System.Drawing.Size(458, 273)
        Me.GroupBox_print_waranty.TabIndex = 96
        Me.GroupBox_print_waranty.TabStop = False
        Me.GroupBox_print_waranty.Text = "พิมพ์เงื่อนไขการรับประกันท้ายใบเสร็รับเงิน"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(3, 51)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(452, 219)
        Me.DataGridView1.TabIndex = 74
        '
        'Check_print_waranty
        '
        Me.Check_print_waranty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_print_waranty.Location = New System.Drawing.Point(40, 24)
        Me.Check_print_waranty.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Check_print_waranty.Name = "Check_print_waranty"
        Me.Check_print_waranty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Check_print_waranty.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Check_print_waranty.Properties.Appearance.Options.UseFont = True
        Me.Check_print_waranty.Properties.Appearance.Options.UseForeColor = True
        Me.Check_print_waranty.Properties.Caption = "เปิดการพิมพ์ข้อมูลรับประกัน"
        Me.Check_print_waranty.Size = New System.Drawing.Size(372, 20)
        Me.Check_print_waranty.TabIndex = 73
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Enabled = False
        Me.LabelControl31.Location = New System.Drawing.Point(34, 133)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl31.TabIndex = 74
        Me.LabelControl31.Text = "การคิดคำนวนภาษี"
        '
        'Vat_Type
        '
        Me.Vat_Type.BackColor = System.Drawing.Color.White
        Me.Vat_Type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vat_Type.FormattingEnabled = True
        Me.Vat_Type.Items.AddRange(New Object() {"No vat", "in vat", "Ex vat"})
        Me.Vat_Type.Location = New System.Drawing.Point(168, 130)
        Me.Vat_Type.Margin = New System.Windows.Forms.Padding(2)
        Me.Vat_Type.Name = "Vat_Type"
        Me.Vat_Type.Size = New System.Drawing.Size(152, 24)
        Me.Vat_Type.TabIndex = 95
        Me.Vat_Type.Text = "No vat"
        '
        'Combo_Print_qty
        '
        Me.Combo_Print_qty.Enabled = False
        Me.Combo_Print_qty.FormattingEnabled = True
        Me.Combo_Print_qty.Items.AddRange(New Object() {"1", "2"})
        Me.Combo_Print_qty.Location = New System.Drawing.Point(177, 76)
        Me.Combo_Print_qty.Margin = New System.Windows.Forms.Padding(2)
        Me.Combo_Print_qty.Name = "Combo_Print_qty"
        Me.Combo_Print_qty.Size = New System.Drawing.Size(51, 24)
        Me.Combo_Print_qty.TabIndex = 74
        Me.Combo_Print_qty.Text = "1"
        '
        'Lbl_Print_qty
        '
        Me.Lbl_Print_qty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Print_qty.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_Print_qty.Appearance.Options.UseFont = True
        Me.Lbl_Print_qty.Appearance.Options.UseForeColor = True
        Me.Lbl_Print_qty.Enabled = False
        Me.Lbl_Print_qty.Location = New System.Drawing.Point(28, 79)
        Me.Lbl_Print_qty.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_Print_qty.Name = "Lbl_Print_qty"
        Me.Lbl_Print_qty.Size = New System.Drawing.Size(104, 16)
        Me.Lbl_Print_qty.TabIndex = 73
        Me.Lbl_Print_qty.Text = "จำนวนครั้งที่สั่งพิมพ์"
        '
        'Chk_Print_Remark_to_Receipe
        '
        Me.Chk_Print_Remark_to_Receipe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Print_Remark_to_Receipe.Location = New System.Drawing.Point(26, 220)
        Me.Chk_Print_Remark_to_Receipe.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Print_Remark_to_Receipe.Name = "Chk_Print_Remark_to_Receipe"
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.Options.UseFont = True
        Me.Chk_Print_Remark_to_Receipe.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Print_Remark_to_Receipe.Properties.Caption = " ตีพิมพ์ หมายเหตุ ลงใบเสร็จ"
        Me.Chk_Print_Remark_to_Receipe.Size = New System.Drawing.Size(372, 20)
        Me.Chk_Print_Remark_to_Receipe.TabIndex = 72
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(36, 191)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl30.TabIndex = 71
        Me.LabelControl30.Text = "หมายเหตุ"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark.Location = New System.Drawing.Point(90, 189)
        Me.Txt_Remark.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(406, 23)
        Me.Txt_Remark.TabIndex = 56
        Me.Txt_Remark.Text = "-"
        '
        'Chk_Print_Reclipe_PK
        '
        Me.Chk_Print_Reclipe_PK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Print_Reclipe_PK.Location = New System.Drawing.Point(26, 103)
        Me.Chk_Print_Reclipe_PK.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_Print_Reclipe_PK.Name = "Chk_Print_Reclipe_PK"
        Me.Chk_Print_Reclipe_PK.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Chk_Print_Reclipe_PK.Properties.Appearance.Options.UseFont = True
        Me.Chk_Print_Reclipe_PK.Properties.Caption = "พิมพ์รายการสินค้า จากชื่อรายการแพ็คเกจ"
        Me.Chk_Print_Reclipe_PK.Size = New System.Drawing.Size(331, 20)
        Me.Chk_Print_Reclipe_PK.TabIndex = 55
        '
        'Combo_Type_Print
        '
        Me.Combo_Type_Print.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type_Print.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type_Print.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Type_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Type_Print.ForeColor = System.Drawing.Color.Black
        Me.Combo_Type_Print.FormattingEnabled = True
        Me.Combo_Type_Print.Items.AddRange(New Object() {"กระดาษ A4 Print Document(กรณีรายการไม่เกิน15)", "กระดาษ A4 Print Report(กรณีรายการมาก)", "กระดาษ Lable 80mm", "**ไม่มีการพิมพ์ใบเสร็จ**"})
        Me.Combo_Type_Print.Location = New System.Drawing.Point(28, 46)
        Me.Combo_Type_Print.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Type_Print.Name = "Combo_Type_Print"
        Me.Combo_Type_Print.Size = New System.Drawing.Size(430, 24)
        Me.Combo_Type_Print.TabIndex = 53
        Me.Combo_Type_Print.Text = "กระดาษ A4 Print Document(กรณีรายการไม่เกิน15)"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(28, 18)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl29.TabIndex = 54
        Me.LabelControl29.Text = "รูปแบบกระดาษ"
        '
        'btn_Update
        '
        Me.btn_Update.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Update.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_Update.Appearance.Options.UseFont = True
        Me.btn_Update.Appearance.Options.UseForeColor = True
        Me.btn_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Update.ImageOptions.Image = CType(resources.GetObject("btn_Update.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Update.Location = New System.Drawing.Point(481, 564)
        Me.btn_Update.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Update.Name = "btn_Update"
        Me.btn_Update.Size = New System.Drawing.Size(209, 38)
        Me.btn_Update.TabIndex = 56
        Me.btn_Update.Text = "บันทึกการตั้งค่า"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txt_Userid_line)
        Me.GroupBox3.Controls.Add(Me.LabelControl38)
        Me.GroupBox3.Controls.Add(Me.Lbl_Register_Line)
        Me.GroupBox3.Controls.Add(Me.LabelControl39)
        Me.GroupBox3.Controls.Add(Me.LabelControl40)
        Me.GroupBox3.Controls.Add(Me.LabelControl41)
        Me.GroupBox3.Controls.Add(Me.Txt_Token_Line)
        Me.GroupBox3.Controls.Add(Me.LabelControl1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(607, 204)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(649, 160)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "4. LINE Messaging API การส่งข้อมความทางไลน์"
        '
        'txt_Userid_line
        '
        Me.txt_Userid_line.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Userid_line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Userid_line.Location = New System.Drawing.Point(163, 97)
        Me.txt_Userid_line.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Userid_line.Name = "txt_Userid_line"
        Me.txt_Userid_line.Size = New System.Drawing.Size(479, 23)
        Me.txt_Userid_line.TabIndex = 191
        Me.txt_Userid_line.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl38.Appearance.Options.UseBackColor = True
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Location = New System.Drawing.Point(14, 100)
        Me.LabelControl38.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl38.TabIndex = 192
        Me.LabelControl38.Text = "3. User ID ของคุณ"
        '
        'Lbl_Register_Line
        '
        Me.Lbl_Register_Line.AutoSize = True
        Me.Lbl_Register_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Register_Line.Location = New System.Drawing.Point(80, 65)
        Me.Lbl_Register_Line.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Register_Line.Name = "Lbl_Register_Line"
        Me.Lbl_Register_Line.Size = New System.Drawing.Size(216, 16)
        Me.Lbl_Register_Line.TabIndex = 190
        Me.Lbl_Register_Line.TabStop = True
        Me.Lbl_Register_Line.Text = "https://developers.line.biz/en/"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl39.Appearance.Options.UseBackColor = True
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Location = New System.Drawing.Point(14, 131)
        Me.LabelControl39.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(143, 16)
        Me.LabelControl39.TabIndex = 189
        Me.LabelControl39.Text = "4. Channel Access Token"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl40.Appearance.Options.UseBackColor = True
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.Location = New System.Drawing.Point(14, 65)
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl40.TabIndex = 188
        Me.LabelControl40.Text = "2. ไปที่"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl41.Appearance.Options.UseBackColor = True
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.Location = New System.Drawing.Point(14, 29)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(528, 16)
        Me.LabelControl41.TabIndex = 187
        Me.LabelControl41.Text = "1. สร้าง LINE Official Account และตั้งค่า Channel Access Token (จาก LINE Develope" & _
    "rs Console)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Chk_Start_Full_Frm_New_Sale)
        Me.GroupBox2.Controls.Add(Me.CheckButton3)
        Me.GroupBox2.Controls.Add(Me.Chk_Select)
        Me.GroupBox2.Controls.Add(Me.LabelControl13)
        Me.GroupBox2.Controls.Add(Me.Combo_Menu_Skin)
        Me.GroupBox2.Controls.Add(Me.Chk_Click)
        Me.GroupBox2.Controls.Add(Me.Chk_Delete)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(607, 38)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(649, 141)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "3. ตั้งค่าเสียงการทำงาน และ Skinmenu หน้าจอ"
        '
        'Chk_Start_Full_Frm_New_Sale
        '
        Me.Chk_Start_Full_Frm_New_Sale.Location = New System.Drawing.Point(30, 111)
        Me.Chk_Start_Full_Frm_New_Sale.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Chk_Start_Full_Frm_New_Sale.Name = "Chk_Start_Full_Frm_New_Sale"
        Me.Chk_Start_Full_Frm_New_Sale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Start_Full_Frm_New_Sale.Properties.Appearance.Options.UseFont = True
        Me.Chk_Start_Full_Frm_New_Sale.Properties.Caption = " เปิดหน้าขายสินค้าเต็มจอ"
        Me.Chk_Start_Full_Frm_New_Sale.Size = New System.Drawing.Size(290, 20)
        Me.Chk_Start_Full_Frm_New_Sale.TabIndex = 53
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.ImageOptions.Image = CType(resources.GetObject("CheckButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(329, 75)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(104, 28)
        Me.CheckButton3.TabIndex = 52
        Me.CheckButton3.Text = "บันทึกค่า"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(30, 57)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(196, 16)
        Me.LabelControl13.TabIndex = 51
        Me.LabelControl13.Text = "Skin Menu รูปแบบสีหน้าจอโปรแกรม"
        '
        'Combo_Menu_Skin
        '
        Me.Combo_Menu_Skin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Menu_Skin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Menu_Skin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Menu_Skin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Menu_Skin.ForeColor = System.Drawing.Color.Black
        Me.Combo_Menu_Skin.FormattingEnabled = True
        Me.Combo_Menu_Skin.Location = New System.Drawing.Point(30, 77)
        Me.Combo_Menu_Skin.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Menu_Skin.Name = "Combo_Menu_Skin"
        Me.Combo_Menu_Skin.Size = New System.Drawing.Size(290, 23)
        Me.Combo_Menu_Skin.TabIndex = 50
        '
        'frm_Program_Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1312, 650)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Program_Setting.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Name = "frm_Program_Setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Program Setting"
        CType(Me.Chk_Select.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Delete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Click.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Integer_Mount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.Chk_Autosave_frmSale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox_print_waranty.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check_print_waranty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Print_Remark_to_Receipe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Print_Reclipe_PK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Chk_Start_Full_Frm_New_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Chk_Click As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Chk_Delete As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Chk_Select As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Token_Line As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Chk_Autosave_frmSale As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Sale_Number As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Vat_Persen As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Number_Bill As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Menu_Skin As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_Number_Order As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Number_Recive As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Number_Billng As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Chk_Integer_Mount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Update As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo_Type_Print As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Chk_Print_Reclipe_PK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Remark As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Print_Remark_to_Receipe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents Combo_Print_qty As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Print_qty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Vat_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Chk_Start_Full_Frm_New_Sale As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_InvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents txt_Userid_line As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Register_Line As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox_print_waranty As GroupBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Check_print_waranty As DevExpress.XtraEditors.CheckEdit
End Class
