<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Book_Money_Tranfer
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Remark1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_Money_Balanc1 = New System.Windows.Forms.TextBox()
        Me.Txt_BookName1 = New System.Windows.Forms.TextBox()
        Me.Txt_ShopName1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Book_ID1 = New System.Windows.Forms.Label()
        Me.Lbl_Shop_ID1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Remark2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Select_Book = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Select_Shop = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_BookName2 = New System.Windows.Forms.TextBox()
        Me.Txt_ShopName2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Book_ID2 = New System.Windows.Forms.Label()
        Me.Lbl_Shop_ID2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Btn_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_MoneyOnl = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.71732!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.77431!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.57035!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelControl1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1059, 167)
        Me.TableLayoutPanel1.TabIndex = 52
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.Txt_Remark1)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Txt_Money_Balanc1)
        Me.GroupControl1.Controls.Add(Me.Txt_BookName1)
        Me.GroupControl1.Controls.Add(Me.Txt_ShopName1)
        Me.GroupControl1.Controls.Add(Me.Lbl_Book_ID1)
        Me.GroupControl1.Controls.Add(Me.Lbl_Shop_ID1)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(361, 161)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "บัญชีต้นทาง >>"
        '
        'Txt_Remark1
        '
        Me.Txt_Remark1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Remark1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark1.Location = New System.Drawing.Point(105, 122)
        Me.Txt_Remark1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Remark1.Name = "Txt_Remark1"
        Me.Txt_Remark1.Size = New System.Drawing.Size(251, 26)
        Me.Txt_Remark1.TabIndex = 198
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 18)
        Me.Label5.TabIndex = 197
        Me.Label5.Text = "หมายเหตุ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 18)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "ยอดคงเหลือ"
        '
        'Txt_Money_Balanc1
        '
        Me.Txt_Money_Balanc1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Money_Balanc1.BackColor = System.Drawing.Color.White
        Me.Txt_Money_Balanc1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money_Balanc1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Money_Balanc1.Location = New System.Drawing.Point(105, 90)
        Me.Txt_Money_Balanc1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Money_Balanc1.Name = "Txt_Money_Balanc1"
        Me.Txt_Money_Balanc1.ReadOnly = True
        Me.Txt_Money_Balanc1.Size = New System.Drawing.Size(251, 26)
        Me.Txt_Money_Balanc1.TabIndex = 44
        '
        'Txt_BookName1
        '
        Me.Txt_BookName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_BookName1.BackColor = System.Drawing.Color.White
        Me.Txt_BookName1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_BookName1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_BookName1.Location = New System.Drawing.Point(105, 58)
        Me.Txt_BookName1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_BookName1.Name = "Txt_BookName1"
        Me.Txt_BookName1.ReadOnly = True
        Me.Txt_BookName1.Size = New System.Drawing.Size(251, 26)
        Me.Txt_BookName1.TabIndex = 43
        '
        'Txt_ShopName1
        '
        Me.Txt_ShopName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_ShopName1.BackColor = System.Drawing.Color.White
        Me.Txt_ShopName1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShopName1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_ShopName1.Location = New System.Drawing.Point(105, 27)
        Me.Txt_ShopName1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_ShopName1.Name = "Txt_ShopName1"
        Me.Txt_ShopName1.ReadOnly = True
        Me.Txt_ShopName1.Size = New System.Drawing.Size(251, 26)
        Me.Txt_ShopName1.TabIndex = 42
        '
        'Lbl_Book_ID1
        '
        Me.Lbl_Book_ID1.AutoSize = True
        Me.Lbl_Book_ID1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID1.Location = New System.Drawing.Point(9, 75)
        Me.Lbl_Book_ID1.Name = "Lbl_Book_ID1"
        Me.Lbl_Book_ID1.Size = New System.Drawing.Size(11, 14)
        Me.Lbl_Book_ID1.TabIndex = 40
        Me.Lbl_Book_ID1.Text = "-"
        Me.Lbl_Book_ID1.Visible = False
        '
        'Lbl_Shop_ID1
        '
        Me.Lbl_Shop_ID1.AutoSize = True
        Me.Lbl_Shop_ID1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_ID1.Location = New System.Drawing.Point(9, 45)
        Me.Lbl_Shop_ID1.Name = "Lbl_Shop_ID1"
        Me.Lbl_Shop_ID1.Size = New System.Drawing.Size(11, 14)
        Me.Lbl_Shop_ID1.TabIndex = 39
        Me.Lbl_Shop_ID1.Text = "-"
        Me.Lbl_Shop_ID1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 18)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "ชื่อสมุดบัญชี"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 18)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "ชื่อหน้าร้าน"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Information
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.Txt_Remark2)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.Btn_Select_Book)
        Me.GroupControl2.Controls.Add(Me.Btn_Select_Shop)
        Me.GroupControl2.Controls.Add(Me.Txt_BookName2)
        Me.GroupControl2.Controls.Add(Me.Txt_ShopName2)
        Me.GroupControl2.Controls.Add(Me.Lbl_Book_ID2)
        Me.GroupControl2.Controls.Add(Me.Lbl_Shop_ID2)
        Me.GroupControl2.Controls.Add(Me.Label8)
        Me.GroupControl2.Controls.Add(Me.Label9)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(589, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(467, 161)
        Me.GroupControl2.TabIndex = 46
        Me.GroupControl2.Text = "บัญชีปลายทาง"
        '
        'Txt_Remark2
        '
        Me.Txt_Remark2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Remark2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Remark2.Location = New System.Drawing.Point(95, 90)
        Me.Txt_Remark2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Remark2.Name = "Txt_Remark2"
        Me.Txt_Remark2.Size = New System.Drawing.Size(299, 26)
        Me.Txt_Remark2.TabIndex = 196
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 18)
        Me.Label1.TabIndex = 195
        Me.Label1.Text = "หมายเหตุ"
        '
        'Btn_Select_Book
        '
        Me.Btn_Select_Book.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Select_Book.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Book.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Book.Appearance.Options.UseFont = True
        Me.Btn_Select_Book.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Book.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Book.Location = New System.Drawing.Point(400, 55)
        Me.Btn_Select_Book.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Book.Name = "Btn_Select_Book"
        Me.Btn_Select_Book.Size = New System.Drawing.Size(58, 24)
        Me.Btn_Select_Book.TabIndex = 194
        Me.Btn_Select_Book.Text = "เลือก"
        '
        'Btn_Select_Shop
        '
        Me.Btn_Select_Shop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Select_Shop.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Shop.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Shop.Appearance.Options.UseFont = True
        Me.Btn_Select_Shop.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Shop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Shop.Location = New System.Drawing.Point(400, 27)
        Me.Btn_Select_Shop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Shop.Name = "Btn_Select_Shop"
        Me.Btn_Select_Shop.Size = New System.Drawing.Size(58, 24)
        Me.Btn_Select_Shop.TabIndex = 193
        Me.Btn_Select_Shop.Text = "เลือก"
        '
        'Txt_BookName2
        '
        Me.Txt_BookName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_BookName2.BackColor = System.Drawing.Color.White
        Me.Txt_BookName2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_BookName2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_BookName2.Location = New System.Drawing.Point(95, 58)
        Me.Txt_BookName2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_BookName2.Name = "Txt_BookName2"
        Me.Txt_BookName2.ReadOnly = True
        Me.Txt_BookName2.Size = New System.Drawing.Size(299, 26)
        Me.Txt_BookName2.TabIndex = 43
        '
        'Txt_ShopName2
        '
        Me.Txt_ShopName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_ShopName2.BackColor = System.Drawing.Color.White
        Me.Txt_ShopName2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ShopName2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_ShopName2.Location = New System.Drawing.Point(95, 27)
        Me.Txt_ShopName2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_ShopName2.Name = "Txt_ShopName2"
        Me.Txt_ShopName2.ReadOnly = True
        Me.Txt_ShopName2.Size = New System.Drawing.Size(299, 26)
        Me.Txt_ShopName2.TabIndex = 42
        '
        'Lbl_Book_ID2
        '
        Me.Lbl_Book_ID2.AutoSize = True
        Me.Lbl_Book_ID2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID2.Location = New System.Drawing.Point(6, 75)
        Me.Lbl_Book_ID2.Name = "Lbl_Book_ID2"
        Me.Lbl_Book_ID2.Size = New System.Drawing.Size(11, 14)
        Me.Lbl_Book_ID2.TabIndex = 40
        Me.Lbl_Book_ID2.Text = "-"
        Me.Lbl_Book_ID2.Visible = False
        '
        'Lbl_Shop_ID2
        '
        Me.Lbl_Shop_ID2.AutoSize = True
        Me.Lbl_Shop_ID2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_ID2.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Shop_ID2.Name = "Lbl_Shop_ID2"
        Me.Lbl_Shop_ID2.Size = New System.Drawing.Size(11, 14)
        Me.Lbl_Shop_ID2.TabIndex = 39
        Me.Lbl_Shop_ID2.Text = "-"
        Me.Lbl_Shop_ID2.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 18)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "ชื่อสมุดบัญชี"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 18)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "ชื่อหน้าร้าน"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Controls.Add(Me.Txt_MoneyOnl)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(370, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(213, 161)
        Me.PanelControl1.TabIndex = 47
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 8)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(188, 26)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Location = New System.Drawing.Point(12, 97)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(187, 42)
        Me.Btn_Save.TabIndex = 50
        Me.Btn_Save.Text = "ยืนยันการโอน"
        '
        'Txt_MoneyOnl
        '
        Me.Txt_MoneyOnl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_MoneyOnl.BackColor = System.Drawing.Color.White
        Me.Txt_MoneyOnl.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MoneyOnl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_MoneyOnl.Location = New System.Drawing.Point(12, 52)
        Me.Txt_MoneyOnl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_MoneyOnl.Name = "Txt_MoneyOnl"
        Me.Txt_MoneyOnl.Size = New System.Drawing.Size(188, 33)
        Me.Txt_MoneyOnl.TabIndex = 45
        Me.Txt_MoneyOnl.Text = "0.00"
        Me.Txt_MoneyOnl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_Book_Money_Tranfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 167)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frm_Book_Money_Tranfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "โอนยอดเงินระหว่างบัญชี"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Remark1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Money_Balanc1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BookName1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_ShopName1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Book_ID1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Shop_ID1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Remark2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Select_Book As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Select_Shop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_BookName2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_ShopName2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Book_ID2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Shop_ID2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_MoneyOnl As System.Windows.Forms.TextBox

End Class
