<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Purchase_Agreement_ad
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.CheckEdit_Create_invoice = New DevExpress.XtraEditors.CheckEdit()
        Me.txt_Remark = New System.Windows.Forms.TextBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Home_Loca_size = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Home_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Home_Location = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Home_add = New System.Windows.Forms.TextBox()
        Me.Txt_Home_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Home_Detail = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Txt_Cus_ID = New System.Windows.Forms.TextBox()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_add = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Re_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Deposit = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_AG1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_AG2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_AG3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Reservation_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_instalment_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Number_Of_Payment = New System.Windows.Forms.TextBox()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Remaining_balance = New System.Windows.Forms.TextBox()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Pay_Service = New System.Windows.Forms.ComboBox()
        Me.DateTime_Department_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Txt_Department_Lands = New System.Windows.Forms.ComboBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTime_Within_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Pay_Damager = New System.Windows.Forms.TextBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.CheckEdit_Create_invoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Txt_Re_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        Me.NavigationPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1159, 20)
        Me.Lbl_Title.TabIndex = 56
        Me.Lbl_Title.Text = "จัดการใบสัญญา"
        '
        'CheckEdit_Create_invoice
        '
        Me.CheckEdit_Create_invoice.EditValue = True
        Me.CheckEdit_Create_invoice.Location = New System.Drawing.Point(679, 578)
        Me.CheckEdit_Create_invoice.Name = "CheckEdit_Create_invoice"
        Me.CheckEdit_Create_invoice.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit_Create_invoice.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit_Create_invoice.Properties.Caption = " ออกใบเสร็จรับเงิน"
        Me.CheckEdit_Create_invoice.Size = New System.Drawing.Size(238, 20)
        Me.CheckEdit_Create_invoice.TabIndex = 309
        '
        'txt_Remark
        '
        Me.txt_Remark.Location = New System.Drawing.Point(92, 562)
        Me.txt_Remark.Name = "txt_Remark"
        Me.txt_Remark.Size = New System.Drawing.Size(246, 23)
        Me.txt_Remark.TabIndex = 308
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = My.Resources.Resources.edit_32x32
        Me.btn_Save.Location = New System.Drawing.Point(928, 562)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(164, 45)
        Me.btn_Save.TabIndex = 306
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.LineVisible = True
        Me.LabelControl11.Location = New System.Drawing.Point(17, 564)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl11.TabIndex = 307
        Me.LabelControl11.Text = "หมายเหตุ :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl31)
        Me.GroupBox1.Controls.Add(Me.Txt_Qty)
        Me.GroupBox1.Controls.Add(Me.LabelControl29)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Loca_size)
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Location)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_add)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Detail)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.Txt_Project_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1133, 149)
        Me.GroupBox1.TabIndex = 305
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลสัญญา"
        '
        'LabelControl31
        '
        Me.LabelControl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.LineVisible = True
        Me.LabelControl31.Location = New System.Drawing.Point(422, 117)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(26, 18)
        Me.LabelControl31.TabIndex = 325
        Me.LabelControl31.Text = "หลัง"
        '
        'Txt_Qty
        '
        Me.Txt_Qty.Location = New System.Drawing.Point(170, 112)
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(246, 26)
        Me.Txt_Qty.TabIndex = 307
        Me.Txt_Qty.Text = "1"
        Me.Txt_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.LineVisible = True
        Me.LabelControl29.Location = New System.Drawing.Point(41, 116)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(122, 18)
        Me.LabelControl29.TabIndex = 306
        Me.LabelControl29.Text = "สิ่งปลูกสร้างจำนวน :"
        '
        'Txt_Home_Loca_size
        '
        Me.Txt_Home_Loca_size.Location = New System.Drawing.Point(969, 53)
        Me.Txt_Home_Loca_size.Name = "Txt_Home_Loca_size"
        Me.Txt_Home_Loca_size.Size = New System.Drawing.Size(111, 26)
        Me.Txt_Home_Loca_size.TabIndex = 305
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.LineVisible = True
        Me.LabelControl18.Location = New System.Drawing.Point(787, 57)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(176, 18)
        Me.LabelControl18.TabIndex = 304
        Me.LabelControl18.Text = "เนื้อที่ตามโฉนดรวมประมาณ :"
        '
        'Txt_Home_Name
        '
        Me.Txt_Home_Name.Location = New System.Drawing.Point(170, 81)
        Me.Txt_Home_Name.Name = "Txt_Home_Name"
        Me.Txt_Home_Name.ReadOnly = True
        Me.Txt_Home_Name.Size = New System.Drawing.Size(246, 26)
        Me.Txt_Home_Name.TabIndex = 303
        '
        'Txt_Home_Location
        '
        Me.Txt_Home_Location.Location = New System.Drawing.Point(619, 53)
        Me.Txt_Home_Location.Name = "Txt_Home_Location"
        Me.Txt_Home_Location.Size = New System.Drawing.Size(162, 26)
        Me.Txt_Home_Location.TabIndex = 302
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.LineVisible = True
        Me.LabelControl12.Location = New System.Drawing.Point(484, 56)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl12.TabIndex = 301
        Me.LabelControl12.Text = "เลขที่โฉนด/แปลงที่ :"
        '
        'Txt_Home_add
        '
        Me.Txt_Home_add.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Home_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Home_add.Location = New System.Drawing.Point(619, 83)
        Me.Txt_Home_add.Multiline = True
        Me.Txt_Home_add.Name = "Txt_Home_add"
        Me.Txt_Home_add.ReadOnly = True
        Me.Txt_Home_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Home_add.Size = New System.Drawing.Size(461, 56)
        Me.Txt_Home_add.TabIndex = 295
        '
        'Txt_Home_ID
        '
        Me.Txt_Home_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Home_ID.Location = New System.Drawing.Point(170, 50)
        Me.Txt_Home_ID.Name = "Txt_Home_ID"
        Me.Txt_Home_ID.ReadOnly = True
        Me.Txt_Home_ID.Size = New System.Drawing.Size(246, 26)
        Me.Txt_Home_ID.TabIndex = 294
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.LineVisible = True
        Me.LabelControl9.Location = New System.Drawing.Point(80, 54)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(83, 18)
        Me.LabelControl9.TabIndex = 293
        Me.LabelControl9.Text = "เลขรหัสบ้าน :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(110, 85)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(53, 18)
        Me.LabelControl3.TabIndex = 277
        Me.LabelControl3.Text = "ชื่อบ้าน :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.LineVisible = True
        Me.LabelControl7.Location = New System.Drawing.Point(558, 90)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(55, 18)
        Me.LabelControl7.TabIndex = 292
        Me.LabelControl7.Text = "ตั้งอยู่ที่ :"
        '
        'Txt_Home_Detail
        '
        Me.Txt_Home_Detail.Location = New System.Drawing.Point(619, 23)
        Me.Txt_Home_Detail.Name = "Txt_Home_Detail"
        Me.Txt_Home_Detail.Size = New System.Drawing.Size(461, 26)
        Me.Txt_Home_Detail.TabIndex = 291
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.LineVisible = True
        Me.LabelControl6.Location = New System.Drawing.Point(490, 27)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(123, 18)
        Me.LabelControl6.TabIndex = 290
        Me.LabelControl6.Text = "แบบ/ชนิด/ประเภท :"
        '
        'Txt_Project_Name
        '
        Me.Txt_Project_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Project_Name.Location = New System.Drawing.Point(170, 19)
        Me.Txt_Project_Name.Name = "Txt_Project_Name"
        Me.Txt_Project_Name.ReadOnly = True
        Me.Txt_Project_Name.Size = New System.Drawing.Size(246, 26)
        Me.Txt_Project_Name.TabIndex = 289
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.LineVisible = True
        Me.LabelControl5.Location = New System.Drawing.Point(87, 23)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(77, 18)
        Me.LabelControl5.TabIndex = 288
        Me.LabelControl5.Text = "ในโครงการ :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txt_Cus_ID)
        Me.GroupBox2.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.Txt_Cus_add)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.Txt_Re_ID)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.Txt_Bil_ID)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1133, 164)
        Me.GroupBox2.TabIndex = 304
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. ข้อมูลบิลเอกสาร"
        '
        'Txt_Cus_ID
        '
        Me.Txt_Cus_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Cus_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_ID.Location = New System.Drawing.Point(422, 78)
        Me.Txt_Cus_ID.Multiline = True
        Me.Txt_Cus_ID.Name = "Txt_Cus_ID"
        Me.Txt_Cus_ID.ReadOnly = True
        Me.Txt_Cus_ID.Size = New System.Drawing.Size(105, 25)
        Me.Txt_Cus_ID.TabIndex = 286
        Me.Txt_Cus_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(527, 78)
        Me.Txt_Cus_Name.Multiline = True
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(553, 25)
        Me.Txt_Cus_Name.TabIndex = 285
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(124, 110)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 18)
        Me.LabelControl2.TabIndex = 284
        Me.LabelControl2.Text = "ที่อยู่ :"
        '
        'Txt_Cus_add
        '
        Me.Txt_Cus_add.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Cus_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_add.Location = New System.Drawing.Point(170, 106)
        Me.Txt_Cus_add.Multiline = True
        Me.Txt_Cus_add.Name = "Txt_Cus_add"
        Me.Txt_Cus_add.ReadOnly = True
        Me.Txt_Cus_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Cus_add.Size = New System.Drawing.Size(910, 44)
        Me.Txt_Cus_add.TabIndex = 283
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(34, 82)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl4.TabIndex = 281
        Me.LabelControl4.Text = "อ้างอิงใบจอง/ลูกค้า :"
        '
        'Txt_Re_ID
        '
        Me.Txt_Re_ID.EditValue = ""
        Me.Txt_Re_ID.Location = New System.Drawing.Point(170, 78)
        Me.Txt_Re_ID.Name = "Txt_Re_ID"
        Me.Txt_Re_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Re_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Re_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Re_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Re_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Re_ID.Size = New System.Drawing.Size(246, 24)
        Me.Txt_Re_ID.TabIndex = 282
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(170, 48)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(246, 25)
        Me.DateTimePicker1.TabIndex = 280
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(68, 54)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl8.TabIndex = 279
        Me.LabelControl8.Text = "วันที่ทำสัญญา :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(79, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl1.TabIndex = 276
        Me.LabelControl1.Text = "เลขที่สัญญา :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.EditValue = ""
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(170, 19)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(246, 24)
        Me.Txt_Bil_ID.TabIndex = 277
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.LineVisible = True
        Me.LabelControl16.Location = New System.Drawing.Point(840, 74)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl16.TabIndex = 305
        Me.LabelControl16.Text = "บาท"
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.LineVisible = True
        Me.LabelControl15.Location = New System.Drawing.Point(840, 16)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl15.TabIndex = 304
        Me.LabelControl15.Text = "บาท"
        '
        'Txt_H_Deposit
        '
        Me.Txt_H_Deposit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_H_Deposit.BackColor = System.Drawing.Color.LightCyan
        Me.Txt_H_Deposit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_H_Deposit.Location = New System.Drawing.Point(670, 71)
        Me.Txt_H_Deposit.Multiline = True
        Me.Txt_H_Deposit.Name = "Txt_H_Deposit"
        Me.Txt_H_Deposit.Size = New System.Drawing.Size(164, 26)
        Me.Txt_H_Deposit.TabIndex = 303
        Me.Txt_H_Deposit.Text = "0.00"
        Me.Txt_H_Deposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.LineVisible = True
        Me.LabelControl14.Location = New System.Drawing.Point(212, 74)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(451, 18)
        Me.LabelControl14.TabIndex = 302
        Me.LabelControl14.Text = "ข้อ 2. ในวันทำสัญญานี้ผู้จะขายได้รับเงินมัดจำจากผู้ซื้อไว้แล้วเป็นจำนวนเงิน"
        '
        'Txt_H_Price
        '
        Me.Txt_H_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_H_Price.BackColor = System.Drawing.Color.White
        Me.Txt_H_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_H_Price.Location = New System.Drawing.Point(670, 12)
        Me.Txt_H_Price.Multiline = True
        Me.Txt_H_Price.Name = "Txt_H_Price"
        Me.Txt_H_Price.ReadOnly = True
        Me.Txt_H_Price.Size = New System.Drawing.Size(164, 26)
        Me.Txt_H_Price.TabIndex = 301
        Me.Txt_H_Price.Text = "0.00"
        Me.Txt_H_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.LineVisible = True
        Me.LabelControl13.Location = New System.Drawing.Point(312, 16)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(347, 18)
        Me.LabelControl13.TabIndex = 300
        Me.LabelControl13.Text = "ข้อ 1. ผู้จะขายตกลงขายและผู้จะซื้อ ในราคาเป็นเงินทั้งสิ้น"
        '
        'AccordionControl1
        '
        Me.AccordionControl1.AllowItemSelection = True
        Me.AccordionControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControl1.Location = New System.Drawing.Point(3, 22)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.AccordionControl1.Size = New System.Drawing.Size(237, 178)
        Me.AccordionControl1.TabIndex = 310
        Me.AccordionControl1.Text = "AccordionControl1"
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Btn_AG1, Me.Btn_AG2, Me.Btn_AG3})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "ข้อตกลง"
        '
        'Btn_AG1
        '
        Me.Btn_AG1.Appearance.Disabled.BackColor = System.Drawing.Color.White
        Me.Btn_AG1.Appearance.Disabled.BorderColor = System.Drawing.Color.White
        Me.Btn_AG1.Appearance.Disabled.Options.UseBackColor = True
        Me.Btn_AG1.Appearance.Disabled.Options.UseBorderColor = True
        Me.Btn_AG1.Appearance.Hovered.BackColor = System.Drawing.Color.White
        Me.Btn_AG1.Appearance.Hovered.BorderColor = System.Drawing.Color.Blue
        Me.Btn_AG1.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG1.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_AG1.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_AG1.Appearance.Hovered.Options.UseFont = True
        Me.Btn_AG1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG1.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AG1.Appearance.Normal.Options.UseFont = True
        Me.Btn_AG1.Appearance.Normal.Options.UseForeColor = True
        Me.Btn_AG1.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG1.Appearance.Pressed.Options.UseFont = True
        Me.Btn_AG1.Name = "Btn_AG1"
        Me.Btn_AG1.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_AG1.Text = "1. ราคาซื้อขายและการชำระราคา"
        '
        'Btn_AG2
        '
        Me.Btn_AG2.Appearance.Hovered.BackColor = System.Drawing.Color.White
        Me.Btn_AG2.Appearance.Hovered.BorderColor = System.Drawing.Color.Blue
        Me.Btn_AG2.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG2.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_AG2.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_AG2.Appearance.Hovered.Options.UseFont = True
        Me.Btn_AG2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG2.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AG2.Appearance.Normal.Options.UseFont = True
        Me.Btn_AG2.Appearance.Normal.Options.UseForeColor = True
        Me.Btn_AG2.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG2.Appearance.Pressed.Options.UseFont = True
        Me.Btn_AG2.Name = "Btn_AG2"
        Me.Btn_AG2.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_AG2.Text = "2. การจดทะเบียนโอนกรรมสิทธิ์"
        '
        'Btn_AG3
        '
        Me.Btn_AG3.Appearance.Hovered.BackColor = System.Drawing.Color.White
        Me.Btn_AG3.Appearance.Hovered.BorderColor = System.Drawing.Color.Blue
        Me.Btn_AG3.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG3.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_AG3.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_AG3.Appearance.Hovered.Options.UseFont = True
        Me.Btn_AG3.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG3.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AG3.Appearance.Normal.Options.UseFont = True
        Me.Btn_AG3.Appearance.Normal.Options.UseForeColor = True
        Me.Btn_AG3.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AG3.Appearance.Pressed.Options.UseFont = True
        Me.Btn_AG3.Name = "Btn_AG3"
        Me.Btn_AG3.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_AG3.Text = "3. ค่าเสียหายกรณีผิดสัญญา"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.NavigationFrame1)
        Me.GroupBox3.Controls.Add(Me.SplitterControl1)
        Me.GroupBox3.Controls.Add(Me.AccordionControl1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(12, 353)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1133, 203)
        Me.GroupBox3.TabIndex = 310
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "3. ข้อตกลงในสัญญา"
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage1)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage2)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage3)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(246, 22)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2, Me.NavigationPage3})
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Me.NavigationFrame1.Size = New System.Drawing.Size(884, 178)
        Me.NavigationFrame1.TabIndex = 312
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Controls.Add(Me.LabelControl38)
        Me.NavigationPage1.Controls.Add(Me.LabelControl39)
        Me.NavigationPage1.Controls.Add(Me.Txt_Reservation_Price)
        Me.NavigationPage1.Controls.Add(Me.LabelControl37)
        Me.NavigationPage1.Controls.Add(Me.Txt_instalment_Price)
        Me.NavigationPage1.Controls.Add(Me.LabelControl36)
        Me.NavigationPage1.Controls.Add(Me.Txt_Number_Of_Payment)
        Me.NavigationPage1.Controls.Add(Me.LabelControl35)
        Me.NavigationPage1.Controls.Add(Me.LabelControl19)
        Me.NavigationPage1.Controls.Add(Me.LabelControl20)
        Me.NavigationPage1.Controls.Add(Me.Txt_H_Remaining_balance)
        Me.NavigationPage1.Controls.Add(Me.Txt_H_Price)
        Me.NavigationPage1.Controls.Add(Me.LabelControl13)
        Me.NavigationPage1.Controls.Add(Me.LabelControl14)
        Me.NavigationPage1.Controls.Add(Me.LabelControl16)
        Me.NavigationPage1.Controls.Add(Me.Txt_H_Deposit)
        Me.NavigationPage1.Controls.Add(Me.LabelControl15)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(884, 178)
        '
        'LabelControl38
        '
        Me.LabelControl38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.LineVisible = True
        Me.LabelControl38.Location = New System.Drawing.Point(477, 46)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(186, 18)
        Me.LabelControl38.TabIndex = 314
        Me.LabelControl38.Text = "ในวันจอง ได้ชำระค่าจองใว้แล้ว"
        '
        'LabelControl39
        '
        Me.LabelControl39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.LineVisible = True
        Me.LabelControl39.Location = New System.Drawing.Point(840, 45)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl39.TabIndex = 316
        Me.LabelControl39.Text = "บาท"
        '
        'Txt_Reservation_Price
        '
        Me.Txt_Reservation_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Reservation_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Reservation_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Reservation_Price.Location = New System.Drawing.Point(670, 42)
        Me.Txt_Reservation_Price.Multiline = True
        Me.Txt_Reservation_Price.Name = "Txt_Reservation_Price"
        Me.Txt_Reservation_Price.ReadOnly = True
        Me.Txt_Reservation_Price.Size = New System.Drawing.Size(164, 26)
        Me.Txt_Reservation_Price.TabIndex = 315
        Me.Txt_Reservation_Price.Text = "0.00"
        Me.Txt_Reservation_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl37
        '
        Me.LabelControl37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.LineVisible = True
        Me.LabelControl37.Location = New System.Drawing.Point(840, 137)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl37.TabIndex = 313
        Me.LabelControl37.Text = "บาท"
        '
        'Txt_instalment_Price
        '
        Me.Txt_instalment_Price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_instalment_Price.BackColor = System.Drawing.Color.White
        Me.Txt_instalment_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_instalment_Price.Location = New System.Drawing.Point(671, 133)
        Me.Txt_instalment_Price.Multiline = True
        Me.Txt_instalment_Price.Name = "Txt_instalment_Price"
        Me.Txt_instalment_Price.ReadOnly = True
        Me.Txt_instalment_Price.Size = New System.Drawing.Size(164, 26)
        Me.Txt_instalment_Price.TabIndex = 312
        Me.Txt_instalment_Price.Text = "0.00"
        Me.Txt_instalment_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl36
        '
        Me.LabelControl36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.LineVisible = True
        Me.LabelControl36.Location = New System.Drawing.Point(591, 137)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl36.TabIndex = 311
        Me.LabelControl36.Text = "งวด  งวดละ"
        '
        'Txt_Number_Of_Payment
        '
        Me.Txt_Number_Of_Payment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Number_Of_Payment.BackColor = System.Drawing.Color.LightCyan
        Me.Txt_Number_Of_Payment.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Number_Of_Payment.Location = New System.Drawing.Point(421, 133)
        Me.Txt_Number_Of_Payment.Multiline = True
        Me.Txt_Number_Of_Payment.Name = "Txt_Number_Of_Payment"
        Me.Txt_Number_Of_Payment.Size = New System.Drawing.Size(164, 26)
        Me.Txt_Number_Of_Payment.TabIndex = 310
        Me.Txt_Number_Of_Payment.Text = "12"
        Me.Txt_Number_Of_Payment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl35
        '
        Me.LabelControl35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseForeColor = True
        Me.LabelControl35.LineVisible = True
        Me.LabelControl35.Location = New System.Drawing.Point(216, 137)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(199, 18)
        Me.LabelControl35.TabIndex = 309
        Me.LabelControl35.Text = "เงินส่วนที่เหลือ แบ่งการชำระเป็น "
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.LineVisible = True
        Me.LabelControl19.Location = New System.Drawing.Point(528, 106)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl19.TabIndex = 306
        Me.LabelControl19.Text = "เงินส่วนที่เหลือ จำนวน"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.LineVisible = True
        Me.LabelControl20.Location = New System.Drawing.Point(840, 102)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl20.TabIndex = 308
        Me.LabelControl20.Text = "บาท"
        '
        'Txt_H_Remaining_balance
        '
        Me.Txt_H_Remaining_balance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_H_Remaining_balance.BackColor = System.Drawing.Color.White
        Me.Txt_H_Remaining_balance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_H_Remaining_balance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_H_Remaining_balance.Location = New System.Drawing.Point(670, 102)
        Me.Txt_H_Remaining_balance.Multiline = True
        Me.Txt_H_Remaining_balance.Name = "Txt_H_Remaining_balance"
        Me.Txt_H_Remaining_balance.ReadOnly = True
        Me.Txt_H_Remaining_balance.Size = New System.Drawing.Size(164, 26)
        Me.Txt_H_Remaining_balance.TabIndex = 307
        Me.Txt_H_Remaining_balance.Text = "0.00"
        Me.Txt_H_Remaining_balance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "NavigationPage2"
        Me.NavigationPage2.Controls.Add(Me.LabelControl25)
        Me.NavigationPage2.Controls.Add(Me.Combo_Pay_Service)
        Me.NavigationPage2.Controls.Add(Me.DateTime_Department_date)
        Me.NavigationPage2.Controls.Add(Me.LabelControl24)
        Me.NavigationPage2.Controls.Add(Me.LabelControl10)
        Me.NavigationPage2.Controls.Add(Me.Combo_Txt_Department_Lands)
        Me.NavigationPage2.Controls.Add(Me.LabelControl22)
        Me.NavigationPage2.Controls.Add(Me.DateTime_Within_date)
        Me.NavigationPage2.Controls.Add(Me.LabelControl21)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(884, 178)
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.LineVisible = True
        Me.LabelControl25.Location = New System.Drawing.Point(500, 67)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(121, 18)
        Me.LabelControl25.TabIndex = 327
        Me.LabelControl25.Text = "ให้แก่ผู้จะซื้อในวันที่"
        '
        'Combo_Pay_Service
        '
        Me.Combo_Pay_Service.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Pay_Service.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Pay_Service.FormattingEnabled = True
        Me.Combo_Pay_Service.Location = New System.Drawing.Point(627, 104)
        Me.Combo_Pay_Service.Name = "Combo_Pay_Service"
        Me.Combo_Pay_Service.Size = New System.Drawing.Size(185, 26)
        Me.Combo_Pay_Service.TabIndex = 326
        '
        'DateTime_Department_date
        '
        Me.DateTime_Department_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTime_Department_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_Department_date.Location = New System.Drawing.Point(627, 61)
        Me.DateTime_Department_date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_Department_date.Name = "DateTime_Department_date"
        Me.DateTime_Department_date.Size = New System.Drawing.Size(185, 25)
        Me.DateTime_Department_date.TabIndex = 325
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.LineVisible = True
        Me.LabelControl24.Location = New System.Drawing.Point(105, 67)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(97, 18)
        Me.LabelControl24.TabIndex = 324
        Me.LabelControl24.Text = "โดยจะไปทำการ"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.LineVisible = True
        Me.LabelControl10.Location = New System.Drawing.Point(818, 109)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl10.TabIndex = 323
        Me.LabelControl10.Text = "เป็นผู้ออก"
        '
        'Combo_Txt_Department_Lands
        '
        Me.Combo_Txt_Department_Lands.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Txt_Department_Lands.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Txt_Department_Lands.FormattingEnabled = True
        Me.Combo_Txt_Department_Lands.Location = New System.Drawing.Point(208, 63)
        Me.Combo_Txt_Department_Lands.Name = "Combo_Txt_Department_Lands"
        Me.Combo_Txt_Department_Lands.Size = New System.Drawing.Size(286, 26)
        Me.Combo_Txt_Department_Lands.TabIndex = 286
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.LineVisible = True
        Me.LabelControl22.Location = New System.Drawing.Point(129, 108)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(468, 18)
        Me.LabelControl22.TabIndex = 319
        Me.LabelControl22.Text = "ข้อ 3. ค่าธรรมเนียมและค่าใช้จ่ายต่างๆในการจดทะเบียนโอนกรรมสิทธิ์ตกลงให้"
        '
        'DateTime_Within_date
        '
        Me.DateTime_Within_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTime_Within_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_Within_date.Location = New System.Drawing.Point(627, 23)
        Me.DateTime_Within_date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_Within_date.Name = "DateTime_Within_date"
        Me.DateTime_Within_date.Size = New System.Drawing.Size(185, 25)
        Me.DateTime_Within_date.TabIndex = 318
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.LineVisible = True
        Me.LabelControl21.Location = New System.Drawing.Point(268, 29)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(353, 18)
        Me.LabelControl21.TabIndex = 312
        Me.LabelControl21.Text = "ส่วนที่เหลือผู้จะซื้อตกลงชำระให้แก่ผู้จะขายทั้งหมด ในวันที่"
        '
        'NavigationPage3
        '
        Me.NavigationPage3.Caption = "NavigationPage3"
        Me.NavigationPage3.Controls.Add(Me.LabelControl23)
        Me.NavigationPage3.Controls.Add(Me.LabelControl17)
        Me.NavigationPage3.Controls.Add(Me.LabelControl32)
        Me.NavigationPage3.Controls.Add(Me.LabelControl27)
        Me.NavigationPage3.Controls.Add(Me.Txt_Pay_Damager)
        Me.NavigationPage3.Controls.Add(Me.LabelControl26)
        Me.NavigationPage3.Name = "NavigationPage3"
        Me.NavigationPage3.Size = New System.Drawing.Size(884, 178)
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.LineVisible = True
        Me.LabelControl23.Location = New System.Drawing.Point(102, 71)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(750, 18)
        Me.LabelControl23.TabIndex = 334
        Me.LabelControl23.Text = "แล้วได้ทั้งหมด แต่ถ้าผู้จะขายเป็นฝ่ายผิดสัญญา ผู้จะขายยินยอมให้ผู้จะซื้อฟ้องร้อ" & _
    "งบังคับคดีได้ทันที  และยอดชดใช้ค่าเสียหาย"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.LineVisible = True
        Me.LabelControl17.Location = New System.Drawing.Point(102, 47)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(721, 18)
        Me.LabelControl17.TabIndex = 333
        Me.LabelControl17.Text = "โอนให้ถือว่า สัญญานี้เป็นอันยกเลิก โดยผู้จะขายไม่จำเป็นต้องบอกกล่าว และผู้จะซื" & _
    "้อยินยอมให้ผู้จะขายริบเงินมัดจำที่ชำระ"
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.LineVisible = True
        Me.LabelControl32.Location = New System.Drawing.Point(421, 108)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(236, 18)
        Me.LabelControl32.TabIndex = 332
        Me.LabelControl32.Text = "ให้แก่ผู้จะซื้ออีกส่วนหนึ่ง เป็นเงินจำนวน"
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.LineVisible = True
        Me.LabelControl27.Location = New System.Drawing.Point(840, 108)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl27.TabIndex = 324
        Me.LabelControl27.Text = "บาท"
        '
        'Txt_Pay_Damager
        '
        Me.Txt_Pay_Damager.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pay_Damager.BackColor = System.Drawing.Color.White
        Me.Txt_Pay_Damager.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pay_Damager.Location = New System.Drawing.Point(670, 104)
        Me.Txt_Pay_Damager.Multiline = True
        Me.Txt_Pay_Damager.Name = "Txt_Pay_Damager"
        Me.Txt_Pay_Damager.Size = New System.Drawing.Size(164, 26)
        Me.Txt_Pay_Damager.TabIndex = 323
        Me.Txt_Pay_Damager.Text = "0.00"
        Me.Txt_Pay_Damager.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.LineVisible = True
        Me.LabelControl26.Location = New System.Drawing.Point(147, 23)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(676, 18)
        Me.LabelControl26.TabIndex = 325
        Me.LabelControl26.Text = "ข้อ 4. ในการทำหนังสือสัญญาและจดทะเบียนโอนกรรมสิทธิ์ตามกำหนดเวลาในข้อ 1. ถ้า" & _
    "ผู้จะซื้อผิดสัญญาไม่ไปรับ"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(240, 22)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 178)
        Me.SplitterControl1.TabIndex = 311
        Me.SplitterControl1.TabStop = False
        '
        'frm_Purchase_Agreement_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1159, 623)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.CheckEdit_Create_invoice)
        Me.Controls.Add(Me.txt_Remark)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Purchase_Agreement_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการใบสัญญา"
        CType(Me.CheckEdit_Create_invoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Txt_Re_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.NavigationPage1.PerformLayout()
        Me.NavigationPage2.ResumeLayout(False)
        Me.NavigationPage2.PerformLayout()
        Me.NavigationPage3.ResumeLayout(False)
        Me.NavigationPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents CheckEdit_Create_invoice As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt_Remark As TextBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Home_Name As TextBox
    Friend WithEvents Txt_Home_Location As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Home_add As TextBox
    Friend WithEvents Txt_Home_ID As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Home_Detail As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Name As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_H_Deposit As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_H_Price As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_add As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Re_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bil_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents Btn_AG1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents Btn_AG2 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents Btn_AG3 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents NavigationFrame1 As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Txt_Home_Loca_size As TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_H_Remaining_balance As TextBox
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTime_Within_date As DateTimePicker
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Txt_Department_Lands As ComboBox
    Friend WithEvents NavigationPage3 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Txt_Cus_ID As TextBox
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Qty As TextBox
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_instalment_Price As TextBox
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Number_Of_Payment As TextBox
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Reservation_Price As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Pay_Damager As TextBox
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTime_Department_date As DateTimePicker
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Pay_Service As ComboBox
End Class
