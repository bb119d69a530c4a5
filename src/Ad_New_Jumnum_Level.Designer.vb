<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ad_New_Jumnum_Level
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ad_New_Jumnum_Level))
        Me.GroupControl3_Head = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl_botom = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Confirm = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_EM_Reciev_Money = New System.Windows.Forms.ComboBox()
        Me.Txt_Remark = New System.Windows.Forms.ComboBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupBox3_Price = New System.Windows.Forms.GroupBox()
        Me.Txt_Orther_Bath = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_L_Type_Dok = New System.Windows.Forms.TextBox()
        Me.Txt_Dok_Bath = New System.Windows.Forms.TextBox()
        Me.Lbl_Orther_Bath = New System.Windows.Forms.TextBox()
        Me.Txt_Over_Day_Bath = New System.Windows.Forms.TextBox()
        Me.Lbl_L_Type_Dok_unit = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Overday = New System.Windows.Forms.TextBox()
        Me.Lbl_TotalPrice = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.Txt_Over_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Qty_Day = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1_Start = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2_END = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Qty_Day = New System.Windows.Forms.TextBox()
        Me.Txt_Persen_Price = New System.Windows.Forms.TextBox()
        Me.Lbl_Qty_Day_unit = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Alert = New System.Windows.Forms.ComboBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Persen_Price_unit = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_PriceNext = New System.Windows.Forms.TextBox()
        Me.Lbl_Prd_PriceNextBath = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bath_Day = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker3_Service = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Prd_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Status = New System.Windows.Forms.ComboBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Count_Level_ID = New System.Windows.Forms.TextBox()
        Me.Lbl_Count_Level = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl3_Head, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3_Head.SuspendLayout()
        CType(Me.PanelControl_botom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl_botom.SuspendLayout()
        Me.GroupBox3_Price.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3_Head
        '
        Me.GroupControl3_Head.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3_Head.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl3_Head.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3_Head.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3_Head.Controls.Add(Me.PanelControl_botom)
        Me.GroupControl3_Head.Controls.Add(Me.GroupBox3_Price)
        Me.GroupControl3_Head.Controls.Add(Me.GroupBox2)
        Me.GroupControl3_Head.Controls.Add(Me.GroupBox1)
        Me.GroupControl3_Head.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3_Head.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3_Head.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3_Head.Name = "GroupControl3_Head"
        Me.GroupControl3_Head.Size = New System.Drawing.Size(548, 643)
        Me.GroupControl3_Head.TabIndex = 92
        Me.GroupControl3_Head.Text = "ตั้งค่าอัตราการคิดค่าบริการ"
        '
        'PanelControl_botom
        '
        Me.PanelControl_botom.Controls.Add(Me.Btn_Confirm)
        Me.PanelControl_botom.Controls.Add(Me.Txt_EM_Reciev_Money)
        Me.PanelControl_botom.Controls.Add(Me.Txt_Remark)
        Me.PanelControl_botom.Controls.Add(Me.TextBox8)
        Me.PanelControl_botom.Controls.Add(Me.TextBox9)
        Me.PanelControl_botom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl_botom.Location = New System.Drawing.Point(2, 517)
        Me.PanelControl_botom.Name = "PanelControl_botom"
        Me.PanelControl_botom.Size = New System.Drawing.Size(544, 124)
        Me.PanelControl_botom.TabIndex = 183
        '
        'Btn_Confirm
        '
        Me.Btn_Confirm.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Confirm.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Confirm.Appearance.Options.UseFont = True
        Me.Btn_Confirm.Appearance.Options.UseForeColor = True
        Me.Btn_Confirm.ImageOptions.Image = My.Resources.Resources.accounting_32x32
        Me.Btn_Confirm.Location = New System.Drawing.Point(232, 66)
        Me.Btn_Confirm.Name = "Btn_Confirm"
        Me.Btn_Confirm.Size = New System.Drawing.Size(206, 40)
        Me.Btn_Confirm.TabIndex = 198
        Me.Btn_Confirm.Text = "บันทึกข้อมูล"
        '
        'Txt_EM_Reciev_Money
        '
        Me.Txt_EM_Reciev_Money.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_Reciev_Money.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_Reciev_Money.BackColor = System.Drawing.Color.White
        Me.Txt_EM_Reciev_Money.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_Reciev_Money.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_Reciev_Money.FormattingEnabled = True
        Me.Txt_EM_Reciev_Money.Location = New System.Drawing.Point(232, 7)
        Me.Txt_EM_Reciev_Money.Name = "Txt_EM_Reciev_Money"
        Me.Txt_EM_Reciev_Money.Size = New System.Drawing.Size(206, 25)
        Me.Txt_EM_Reciev_Money.TabIndex = 150
        '
        'Txt_Remark
        '
        Me.Txt_Remark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Remark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Remark.BackColor = System.Drawing.Color.White
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.ForeColor = System.Drawing.Color.Black
        Me.Txt_Remark.FormattingEnabled = True
        Me.Txt_Remark.Location = New System.Drawing.Point(232, 35)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(206, 25)
        Me.Txt_Remark.TabIndex = 154
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(14, 11)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(213, 16)
        Me.TextBox8.TabIndex = 196
        Me.TextBox8.Text = "ผู้รับเงิน  :"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox9.Location = New System.Drawing.Point(14, 38)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(213, 16)
        Me.TextBox9.TabIndex = 197
        Me.TextBox9.Text = "หมายเหตุการชำระ :"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3_Price
        '
        Me.GroupBox3_Price.Controls.Add(Me.Txt_Orther_Bath)
        Me.GroupBox3_Price.Controls.Add(Me.LabelControl4)
        Me.GroupBox3_Price.Controls.Add(Me.LabelControl3)
        Me.GroupBox3_Price.Controls.Add(Me.Lbl_L_Type_Dok)
        Me.GroupBox3_Price.Controls.Add(Me.Txt_Dok_Bath)
        Me.GroupBox3_Price.Controls.Add(Me.Lbl_Orther_Bath)
        Me.GroupBox3_Price.Controls.Add(Me.Txt_Over_Day_Bath)
        Me.GroupBox3_Price.Controls.Add(Me.Lbl_L_Type_Dok_unit)
        Me.GroupBox3_Price.Controls.Add(Me.Lbl_Overday)
        Me.GroupBox3_Price.Controls.Add(Me.Lbl_TotalPrice)
        Me.GroupBox3_Price.Controls.Add(Me.LabelControl10)
        Me.GroupBox3_Price.Controls.Add(Me.Txt_Total_Price)
        Me.GroupBox3_Price.Controls.Add(Me.Txt_Over_Day)
        Me.GroupBox3_Price.Controls.Add(Me.LabelControl7)
        Me.GroupBox3_Price.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3_Price.Location = New System.Drawing.Point(2, 371)
        Me.GroupBox3_Price.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3_Price.Name = "GroupBox3_Price"
        Me.GroupBox3_Price.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3_Price.Size = New System.Drawing.Size(544, 146)
        Me.GroupBox3_Price.TabIndex = 179
        Me.GroupBox3_Price.TabStop = False
        Me.GroupBox3_Price.Text = "3. คิดคำนวนอัตตราค่าบริการ"
        '
        'Txt_Orther_Bath
        '
        Me.Txt_Orther_Bath.BackColor = System.Drawing.Color.White
        Me.Txt_Orther_Bath.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Orther_Bath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Orther_Bath.Location = New System.Drawing.Point(232, 80)
        Me.Txt_Orther_Bath.Name = "Txt_Orther_Bath"
        Me.Txt_Orther_Bath.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Orther_Bath.TabIndex = 205
        Me.Txt_Orther_Bath.Text = "0"
        Me.Txt_Orther_Bath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(297, 30)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl4.TabIndex = 181
        Me.LabelControl4.Text = "ค่าปรับ :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(445, 84)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl3.TabIndex = 204
        Me.LabelControl3.Text = "บาท"
        '
        'Lbl_L_Type_Dok
        '
        Me.Lbl_L_Type_Dok.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Lbl_L_Type_Dok.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_L_Type_Dok.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_L_Type_Dok.ForeColor = System.Drawing.Color.Red
        Me.Lbl_L_Type_Dok.Location = New System.Drawing.Point(14, 57)
        Me.Lbl_L_Type_Dok.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Lbl_L_Type_Dok.Name = "Lbl_L_Type_Dok"
        Me.Lbl_L_Type_Dok.ReadOnly = True
        Me.Lbl_L_Type_Dok.Size = New System.Drawing.Size(213, 16)
        Me.Lbl_L_Type_Dok.TabIndex = 203
        Me.Lbl_L_Type_Dok.Text = "ดอกเบี้ย :"
        Me.Lbl_L_Type_Dok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Dok_Bath
        '
        Me.Txt_Dok_Bath.BackColor = System.Drawing.Color.White
        Me.Txt_Dok_Bath.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dok_Bath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Dok_Bath.Location = New System.Drawing.Point(232, 52)
        Me.Txt_Dok_Bath.Name = "Txt_Dok_Bath"
        Me.Txt_Dok_Bath.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Dok_Bath.TabIndex = 202
        Me.Txt_Dok_Bath.Text = "0"
        Me.Txt_Dok_Bath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Orther_Bath
        '
        Me.Lbl_Orther_Bath.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Lbl_Orther_Bath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_Orther_Bath.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Orther_Bath.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Orther_Bath.Location = New System.Drawing.Point(14, 84)
        Me.Lbl_Orther_Bath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Lbl_Orther_Bath.Name = "Lbl_Orther_Bath"
        Me.Lbl_Orther_Bath.Size = New System.Drawing.Size(213, 16)
        Me.Lbl_Orther_Bath.TabIndex = 200
        Me.Lbl_Orther_Bath.Text = "ค่าอื่นๆ.."
        Me.Lbl_Orther_Bath.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Over_Day_Bath
        '
        Me.Txt_Over_Day_Bath.BackColor = System.Drawing.Color.White
        Me.Txt_Over_Day_Bath.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Over_Day_Bath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Over_Day_Bath.Location = New System.Drawing.Point(348, 23)
        Me.Txt_Over_Day_Bath.Name = "Txt_Over_Day_Bath"
        Me.Txt_Over_Day_Bath.Size = New System.Drawing.Size(90, 26)
        Me.Txt_Over_Day_Bath.TabIndex = 199
        Me.Txt_Over_Day_Bath.Text = "0"
        Me.Txt_Over_Day_Bath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_L_Type_Dok_unit
        '
        Me.Lbl_L_Type_Dok_unit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_L_Type_Dok_unit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_L_Type_Dok_unit.Appearance.Options.UseFont = True
        Me.Lbl_L_Type_Dok_unit.Appearance.Options.UseForeColor = True
        Me.Lbl_L_Type_Dok_unit.Location = New System.Drawing.Point(445, 57)
        Me.Lbl_L_Type_Dok_unit.Name = "Lbl_L_Type_Dok_unit"
        Me.Lbl_L_Type_Dok_unit.Size = New System.Drawing.Size(23, 16)
        Me.Lbl_L_Type_Dok_unit.TabIndex = 198
        Me.Lbl_L_Type_Dok_unit.Text = "บาท"
        '
        'Lbl_Overday
        '
        Me.Lbl_Overday.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Lbl_Overday.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_Overday.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Overday.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Overday.Location = New System.Drawing.Point(14, 30)
        Me.Lbl_Overday.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Lbl_Overday.Name = "Lbl_Overday"
        Me.Lbl_Overday.ReadOnly = True
        Me.Lbl_Overday.Size = New System.Drawing.Size(213, 16)
        Me.Lbl_Overday.TabIndex = 188
        Me.Lbl_Overday.Text = "เกินระยะไป(วัน) :"
        Me.Lbl_Overday.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_TotalPrice
        '
        Me.Lbl_TotalPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Lbl_TotalPrice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_TotalPrice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TotalPrice.ForeColor = System.Drawing.Color.Red
        Me.Lbl_TotalPrice.Location = New System.Drawing.Point(14, 111)
        Me.Lbl_TotalPrice.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Lbl_TotalPrice.Name = "Lbl_TotalPrice"
        Me.Lbl_TotalPrice.ReadOnly = True
        Me.Lbl_TotalPrice.Size = New System.Drawing.Size(213, 16)
        Me.Lbl_TotalPrice.TabIndex = 187
        Me.Lbl_TotalPrice.Text = "รวมสุทธิ :"
        Me.Lbl_TotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(445, 111)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl10.TabIndex = 183
        Me.LabelControl10.Text = "บาท"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Price.Location = New System.Drawing.Point(232, 108)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Total_Price.TabIndex = 182
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Over_Day
        '
        Me.Txt_Over_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Over_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Over_Day.Location = New System.Drawing.Point(232, 24)
        Me.Txt_Over_Day.Name = "Txt_Over_Day"
        Me.Txt_Over_Day.Size = New System.Drawing.Size(59, 26)
        Me.Txt_Over_Day.TabIndex = 181
        Me.Txt_Over_Day.Text = "0"
        Me.Txt_Over_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(445, 30)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl7.TabIndex = 180
        Me.LabelControl7.Text = "บาท"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Lbl_Qty_Day)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1_Start)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2_END)
        Me.GroupBox2.Controls.Add(Me.Txt_Qty_Day)
        Me.GroupBox2.Controls.Add(Me.Txt_Persen_Price)
        Me.GroupBox2.Controls.Add(Me.Lbl_Qty_Day_unit)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_Alert)
        Me.GroupBox2.Controls.Add(Me.LabelControl22)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.Lbl_Persen_Price_unit)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_PriceNext)
        Me.GroupBox2.Controls.Add(Me.Lbl_Prd_PriceNextBath)
        Me.GroupBox2.Controls.Add(Me.Txt_Bath_Day)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 150)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(544, 221)
        Me.GroupBox2.TabIndex = 180
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. อัตราค่าบริการ"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(14, 22)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(213, 16)
        Me.TextBox2.TabIndex = 190
        Me.TextBox2.Text = "วันที่เริ่มงวด :"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qty_Day
        '
        Me.Lbl_Qty_Day.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Lbl_Qty_Day.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_Qty_Day.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qty_Day.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_Qty_Day.Location = New System.Drawing.Point(14, 78)
        Me.Lbl_Qty_Day.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Lbl_Qty_Day.Name = "Lbl_Qty_Day"
        Me.Lbl_Qty_Day.ReadOnly = True
        Me.Lbl_Qty_Day.Size = New System.Drawing.Size(213, 16)
        Me.Lbl_Qty_Day.TabIndex = 191
        Me.Lbl_Qty_Day.Text = "ระยะเวลา/งวด :"
        Me.Lbl_Qty_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(14, 50)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(213, 16)
        Me.TextBox1.TabIndex = 189
        Me.TextBox1.Text = "วันที่ครบกำหนด :"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(14, 162)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(213, 16)
        Me.TextBox4.TabIndex = 192
        Me.TextBox4.Text = "สีแจ้งเตือนใน :"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(14, 134)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(213, 16)
        Me.TextBox5.TabIndex = 193
        Me.TextBox5.Text = "คิดค่าปรับ/วัน :"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(14, 106)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(213, 16)
        Me.TextBox6.TabIndex = 194
        Me.TextBox6.Text = "ดอกเบี้ย :"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(14, 190)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(213, 16)
        Me.TextBox7.TabIndex = 195
        Me.TextBox7.Text = "ดอกเบี้ย (บาท) :"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateTimePicker1_Start
        '
        Me.DateTimePicker1_Start.Enabled = False
        Me.DateTimePicker1_Start.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Start.Location = New System.Drawing.Point(232, 18)
        Me.DateTimePicker1_Start.Name = "DateTimePicker1_Start"
        Me.DateTimePicker1_Start.Size = New System.Drawing.Size(206, 26)
        Me.DateTimePicker1_Start.TabIndex = 142
        '
        'DateTimePicker2_END
        '
        Me.DateTimePicker2_END.Enabled = False
        Me.DateTimePicker2_END.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_END.Location = New System.Drawing.Point(232, 46)
        Me.DateTimePicker2_END.Name = "DateTimePicker2_END"
        Me.DateTimePicker2_END.Size = New System.Drawing.Size(206, 26)
        Me.DateTimePicker2_END.TabIndex = 144
        '
        'Txt_Qty_Day
        '
        Me.Txt_Qty_Day.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Qty_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Day.Location = New System.Drawing.Point(232, 74)
        Me.Txt_Qty_Day.Name = "Txt_Qty_Day"
        Me.Txt_Qty_Day.ReadOnly = True
        Me.Txt_Qty_Day.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Qty_Day.TabIndex = 178
        Me.Txt_Qty_Day.Text = "0"
        Me.Txt_Qty_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Persen_Price
        '
        Me.Txt_Persen_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Persen_Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Persen_Price.Location = New System.Drawing.Point(232, 102)
        Me.Txt_Persen_Price.Name = "Txt_Persen_Price"
        Me.Txt_Persen_Price.ReadOnly = True
        Me.Txt_Persen_Price.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Persen_Price.TabIndex = 174
        Me.Txt_Persen_Price.Text = "0.00"
        Me.Txt_Persen_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qty_Day_unit
        '
        Me.Lbl_Qty_Day_unit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qty_Day_unit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Qty_Day_unit.Appearance.Options.UseFont = True
        Me.Lbl_Qty_Day_unit.Appearance.Options.UseForeColor = True
        Me.Lbl_Qty_Day_unit.Location = New System.Drawing.Point(444, 79)
        Me.Lbl_Qty_Day_unit.Name = "Lbl_Qty_Day_unit"
        Me.Lbl_Qty_Day_unit.Size = New System.Drawing.Size(14, 16)
        Me.Lbl_Qty_Day_unit.TabIndex = 169
        Me.Lbl_Qty_Day_unit.Text = "วัน"
        '
        'Txt_Prd_Alert
        '
        Me.Txt_Prd_Alert.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Alert.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Alert.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Alert.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Alert.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Alert.FormattingEnabled = True
        Me.Txt_Prd_Alert.Location = New System.Drawing.Point(232, 158)
        Me.Txt_Prd_Alert.Name = "Txt_Prd_Alert"
        Me.Txt_Prd_Alert.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Prd_Alert.TabIndex = 147
        Me.Txt_Prd_Alert.Text = "3"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(444, 163)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl22.TabIndex = 148
        Me.LabelControl22.Text = "วัน"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(444, 135)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl6.TabIndex = 176
        Me.LabelControl6.Text = "บาท"
        '
        'Lbl_Persen_Price_unit
        '
        Me.Lbl_Persen_Price_unit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Persen_Price_unit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Persen_Price_unit.Appearance.Options.UseFont = True
        Me.Lbl_Persen_Price_unit.Appearance.Options.UseForeColor = True
        Me.Lbl_Persen_Price_unit.Location = New System.Drawing.Point(444, 107)
        Me.Lbl_Persen_Price_unit.Name = "Lbl_Persen_Price_unit"
        Me.Lbl_Persen_Price_unit.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_Persen_Price_unit.TabIndex = 160
        Me.Lbl_Persen_Price_unit.Text = " %"
        '
        'Txt_Prd_PriceNext
        '
        Me.Txt_Prd_PriceNext.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Prd_PriceNext.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_PriceNext.Location = New System.Drawing.Point(232, 186)
        Me.Txt_Prd_PriceNext.Name = "Txt_Prd_PriceNext"
        Me.Txt_Prd_PriceNext.ReadOnly = True
        Me.Txt_Prd_PriceNext.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Prd_PriceNext.TabIndex = 164
        Me.Txt_Prd_PriceNext.Text = "0.00"
        Me.Txt_Prd_PriceNext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Prd_PriceNextBath
        '
        Me.Lbl_Prd_PriceNextBath.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prd_PriceNextBath.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Prd_PriceNextBath.Appearance.Options.UseFont = True
        Me.Lbl_Prd_PriceNextBath.Appearance.Options.UseForeColor = True
        Me.Lbl_Prd_PriceNextBath.Location = New System.Drawing.Point(444, 191)
        Me.Lbl_Prd_PriceNextBath.Name = "Lbl_Prd_PriceNextBath"
        Me.Lbl_Prd_PriceNextBath.Size = New System.Drawing.Size(23, 16)
        Me.Lbl_Prd_PriceNextBath.TabIndex = 165
        Me.Lbl_Prd_PriceNextBath.Text = "บาท"
        '
        'Txt_Bath_Day
        '
        Me.Txt_Bath_Day.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Bath_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bath_Day.Location = New System.Drawing.Point(232, 130)
        Me.Txt_Bath_Day.Name = "Txt_Bath_Day"
        Me.Txt_Bath_Day.ReadOnly = True
        Me.Txt_Bath_Day.Size = New System.Drawing.Size(206, 26)
        Me.Txt_Bath_Day.TabIndex = 175
        Me.Txt_Bath_Day.Text = "0.00"
        Me.Txt_Bath_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3_Service)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Price)
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.Txt_Status)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.txt_Count_Level_ID)
        Me.GroupBox1.Controls.Add(Me.Lbl_Count_Level)
        Me.GroupBox1.Controls.Add(Me.LabelControl27)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 28)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(544, 122)
        Me.GroupBox1.TabIndex = 181
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. มูลค่าสินทรัพย์หรือเงินต้น"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl8.Location = New System.Drawing.Point(139, 24)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl8.TabIndex = 180
        Me.LabelControl8.Text = "วันที่เข้าบริการ :"
        '
        'DateTimePicker3_Service
        '
        Me.DateTimePicker3_Service.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3_Service.Location = New System.Drawing.Point(232, 20)
        Me.DateTimePicker3_Service.Name = "DateTimePicker3_Service"
        Me.DateTimePicker3_Service.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker3_Service.TabIndex = 179
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Price.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Prd_Price.Location = New System.Drawing.Point(232, 80)
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.Size = New System.Drawing.Size(206, 34)
        Me.Txt_Prd_Price.TabIndex = 161
        Me.Txt_Prd_Price.Text = "0.00"
        Me.Txt_Prd_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(444, 92)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl18.TabIndex = 163
        Me.LabelControl18.Text = "บาท"
        '
        'Txt_Status
        '
        Me.Txt_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status.BackColor = System.Drawing.Color.White
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Status.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status.FormattingEnabled = True
        Me.Txt_Status.Items.AddRange(New Object() {"ขายฝาก", "ต่อดอก", "ไถ่ถอน", "หลุดสัญญา"})
        Me.Txt_Status.Location = New System.Drawing.Point(232, 49)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(206, 27)
        Me.Txt_Status.TabIndex = 152
        Me.Txt_Status.Text = "ขายฝาก"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl14.Location = New System.Drawing.Point(119, 92)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl14.TabIndex = 158
        Me.LabelControl14.Text = "เงินต้น / ขายฝาก  :"
        '
        'txt_Count_Level_ID
        '
        Me.txt_Count_Level_ID.BackColor = System.Drawing.Color.White
        Me.txt_Count_Level_ID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Count_Level_ID.ForeColor = System.Drawing.Color.Blue
        Me.txt_Count_Level_ID.Location = New System.Drawing.Point(119, 49)
        Me.txt_Count_Level_ID.Name = "txt_Count_Level_ID"
        Me.txt_Count_Level_ID.ReadOnly = True
        Me.txt_Count_Level_ID.Size = New System.Drawing.Size(37, 27)
        Me.txt_Count_Level_ID.TabIndex = 157
        Me.txt_Count_Level_ID.Text = "1"
        Me.txt_Count_Level_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Count_Level
        '
        Me.Lbl_Count_Level.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Count_Level.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Count_Level.Appearance.Options.UseFont = True
        Me.Lbl_Count_Level.Appearance.Options.UseForeColor = True
        Me.Lbl_Count_Level.Location = New System.Drawing.Point(30, 55)
        Me.Lbl_Count_Level.Name = "Lbl_Count_Level"
        Me.Lbl_Count_Level.Size = New System.Drawing.Size(71, 16)
        Me.Lbl_Count_Level.TabIndex = 156
        Me.Lbl_Count_Level.Text = "ประจำงวดที่ :"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl27.Location = New System.Drawing.Point(174, 57)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl27.TabIndex = 151
        Me.LabelControl27.Text = "สถานะ  :"
        '
        'Ad_New_Jumnum_Level
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(548, 643)
        Me.Controls.Add(Me.GroupControl3_Head)
        Me.IconOptions.Icon = CType(resources.GetObject("Ad_New_Jumnum_Level.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Ad_New_Jumnum_Level"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ตั้งค่าอัตราค่าบริการ"
        CType(Me.GroupControl3_Head, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3_Head.ResumeLayout(False)
        CType(Me.PanelControl_botom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl_botom.ResumeLayout(False)
        Me.PanelControl_botom.PerformLayout()
        Me.GroupBox3_Price.ResumeLayout(False)
        Me.GroupBox3_Price.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3_Head As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Remark As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Status As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Alert As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_EM_Reciev_Money As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1_Start As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2_END As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt_Count_Level_ID As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Count_Level As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Prd_PriceNextBath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_PriceNext As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Price As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Persen_Price_unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Qty_Day_unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Persen_Price As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bath_Day As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qty_Day As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3_Price As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Price As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Over_Day As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker3_Service As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Overday As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TotalPrice As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qty_Day As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_L_Type_Dok As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Dok_Bath As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Orther_Bath As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Over_Day_Bath As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_L_Type_Dok_unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Orther_Bath As System.Windows.Forms.TextBox
    Friend WithEvents PanelControl_botom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Confirm As DevExpress.XtraEditors.SimpleButton
End Class
