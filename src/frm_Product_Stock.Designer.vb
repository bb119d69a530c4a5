<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Product_Stock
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Stock))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Total_Balanc = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Sale = New System.Windows.Forms.TextBox()
        Me.txt_Total_Cos = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Exten = New System.Windows.Forms.TextBox()
        Me.txt_Total_Qty_Main = New System.Windows.Forms.TextBox()
        Me.txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.CHK_Stock_Balance = New DevExpress.XtraEditors.CheckEdit()
        Me.CHK_Stock_END_Date = New DevExpress.XtraEditors.CheckEdit()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Chk_Amount = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Comb_grp = New System.Windows.Forms.ComboBox()
        Me.Chk_Prd_Low = New DevExpress.XtraEditors.CheckEdit()
        Me.btn_Exprot_Excel = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Chk_Balance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Chk_Balance_RePaer = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CHK_Stock_Balance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHK_Stock_END_Date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Prd_Low.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveFileDialog1
        '
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ราคาขาย/หน่วย"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader11.Width = 120
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "รวมราคาต้นทุน"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 120
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รวมราคาขาย"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 120
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "รหัสกลุ่มสินค้า"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 120
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "ชื่อกลุ่มสินค้า"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 140
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "สินค้า หรือ บริการ"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 140
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "เตือนที่จำนวน"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader17.Width = 120
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Txt_Total_Balanc)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.txt_Total_Sale)
        Me.PanelControl3.Controls.Add(Me.txt_Total_Cos)
        Me.PanelControl3.Controls.Add(Me.Txt_Total_Exten)
        Me.PanelControl3.Controls.Add(Me.txt_Total_Qty_Main)
        Me.PanelControl3.Controls.Add(Me.txt_Total_Qty)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 433)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1581, 61)
        Me.PanelControl3.TabIndex = 1
        '
        'Txt_Total_Balanc
        '
        Me.Txt_Total_Balanc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Balanc.Location = New System.Drawing.Point(1141, 7)
        Me.Txt_Total_Balanc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Balanc.Name = "Txt_Total_Balanc"
        Me.Txt_Total_Balanc.Size = New System.Drawing.Size(192, 23)
        Me.Txt_Total_Balanc.TabIndex = 16
        Me.Txt_Total_Balanc.Text = "0"
        Me.Txt_Total_Balanc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(1129, 39)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(186, 16)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "รวมจำนวนคงเหลือ(ที่คำนวนได้)"
        '
        'txt_Total_Sale
        '
        Me.txt_Total_Sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Sale.Location = New System.Drawing.Point(721, 7)
        Me.txt_Total_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Sale.Name = "txt_Total_Sale"
        Me.txt_Total_Sale.Size = New System.Drawing.Size(192, 23)
        Me.txt_Total_Sale.TabIndex = 14
        Me.txt_Total_Sale.Text = "0"
        Me.txt_Total_Sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Total_Cos
        '
        Me.txt_Total_Cos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Cos.Location = New System.Drawing.Point(496, 7)
        Me.txt_Total_Cos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Cos.Name = "txt_Total_Cos"
        Me.txt_Total_Cos.Size = New System.Drawing.Size(192, 23)
        Me.txt_Total_Cos.TabIndex = 13
        Me.txt_Total_Cos.Text = "0"
        Me.txt_Total_Cos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Exten
        '
        Me.Txt_Total_Exten.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Exten.Location = New System.Drawing.Point(1360, 7)
        Me.Txt_Total_Exten.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Exten.Name = "Txt_Total_Exten"
        Me.Txt_Total_Exten.Size = New System.Drawing.Size(192, 23)
        Me.Txt_Total_Exten.TabIndex = 12
        Me.Txt_Total_Exten.Text = "0"
        Me.Txt_Total_Exten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Total_Qty_Main
        '
        Me.txt_Total_Qty_Main.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Qty_Main.Location = New System.Drawing.Point(56, 5)
        Me.txt_Total_Qty_Main.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Qty_Main.Name = "txt_Total_Qty_Main"
        Me.txt_Total_Qty_Main.Size = New System.Drawing.Size(192, 23)
        Me.txt_Total_Qty_Main.TabIndex = 11
        Me.txt_Total_Qty_Main.Text = "0"
        Me.txt_Total_Qty_Main.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Total_Qty
        '
        Me.txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Qty.Location = New System.Drawing.Point(266, 7)
        Me.txt_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Qty.Name = "txt_Total_Qty"
        Me.txt_Total_Qty.Size = New System.Drawing.Size(192, 23)
        Me.txt_Total_Qty.TabIndex = 10
        Me.txt_Total_Qty.Text = "0"
        Me.txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(1388, 39)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(127, 16)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "รวมผลต่างของจำนวน"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(94, 36)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "จำนวนหน่วยหลัก"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(771, 36)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "รวม มูลค่าขาย"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(538, 36)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "รวม มูลค่าต้นทุน"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(307, 36)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "จำนวนหน่วยย่อย"
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ราคาต้นทุน/หน่วย"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "ส่วนลด %"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "หน่วยนับ"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.CheckButton2)
        Me.PanelControl1.Controls.Add(Me.CHK_Stock_Balance)
        Me.PanelControl1.Controls.Add(Me.CHK_Stock_END_Date)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Chk_Amount)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.Btn_Search)
        Me.PanelControl1.Controls.Add(Me.Comb_grp)
        Me.PanelControl1.Controls.Add(Me.Chk_Prd_Low)
        Me.PanelControl1.Controls.Add(Me.btn_Exprot_Excel)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1589, 92)
        Me.PanelControl1.TabIndex = 2
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.ImageOptions.Image = CType(resources.GetObject("CheckButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(452, 36)
        Me.CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(132, 27)
        Me.CheckButton2.TabIndex = 68
        Me.CheckButton2.Text = "พิมพ์รายงาน"
        '
        'CHK_Stock_Balance
        '
        Me.CHK_Stock_Balance.Location = New System.Drawing.Point(627, 12)
        Me.CHK_Stock_Balance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CHK_Stock_Balance.Name = "CHK_Stock_Balance"
        Me.CHK_Stock_Balance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Stock_Balance.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CHK_Stock_Balance.Properties.Appearance.Options.UseFont = True
        Me.CHK_Stock_Balance.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Stock_Balance.Properties.Caption = "ตรวจสอบการ เข้า - ออก ของจำนวน(ถ้าผิดปกติ จะพบจำนวนที่ช่องส่วนต่าง)"
        Me.CHK_Stock_Balance.Size = New System.Drawing.Size(513, 20)
        Me.CHK_Stock_Balance.TabIndex = 61
        '
        'CHK_Stock_END_Date
        '
        Me.CHK_Stock_END_Date.Location = New System.Drawing.Point(627, 41)
        Me.CHK_Stock_END_Date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CHK_Stock_END_Date.Name = "CHK_Stock_END_Date"
        Me.CHK_Stock_END_Date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Stock_END_Date.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CHK_Stock_END_Date.Properties.Appearance.Options.UseFont = True
        Me.CHK_Stock_END_Date.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Stock_END_Date.Properties.Caption = "เช็คจำนวนสินค้าคงเหลือ ณ วันที่"
        Me.CHK_Stock_END_Date.Size = New System.Drawing.Size(243, 20)
        Me.CHK_Stock_END_Date.TabIndex = 60
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(901, 41)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(220, 22)
        Me.DateTimePicker1.TabIndex = 59
        '
        'Chk_Amount
        '
        Me.Chk_Amount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Amount.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Amount.Appearance.Options.UseFont = True
        Me.Chk_Amount.Appearance.Options.UseForeColor = True
        Me.Chk_Amount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Amount.ImageOptions.Image = CType(resources.GetObject("Chk_Amount.ImageOptions.Image"), System.Drawing.Image)
        Me.Chk_Amount.Location = New System.Drawing.Point(1129, 41)
        Me.Chk_Amount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Amount.Name = "Chk_Amount"
        Me.Chk_Amount.Size = New System.Drawing.Size(155, 27)
        Me.Chk_Amount.TabIndex = 57
        Me.Chk_Amount.Text = "Check Balance"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(24, 43)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl5.TabIndex = 56
        Me.LabelControl5.Text = "ค้นหาสินค้า"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = CType(resources.GetObject("Btn_Search.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Search.Location = New System.Drawing.Point(368, 38)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_Search.Size = New System.Drawing.Size(70, 25)
        Me.Btn_Search.TabIndex = 55
        Me.Btn_Search.Text = "ค้นหา"
        '
        'Comb_grp
        '
        Me.Comb_grp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_grp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_grp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Comb_grp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_grp.ForeColor = System.Drawing.Color.Gray
        Me.Comb_grp.FormattingEnabled = True
        Me.Comb_grp.Location = New System.Drawing.Point(90, 8)
        Me.Comb_grp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Comb_grp.Name = "Comb_grp"
        Me.Comb_grp.Size = New System.Drawing.Size(272, 24)
        Me.Comb_grp.TabIndex = 49
        Me.Comb_grp.Text = "กลุ่มสินค้า"
        '
        'Chk_Prd_Low
        '
        Me.Chk_Prd_Low.Location = New System.Drawing.Point(452, 12)
        Me.Chk_Prd_Low.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Prd_Low.Name = "Chk_Prd_Low"
        Me.Chk_Prd_Low.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Prd_Low.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Chk_Prd_Low.Properties.Appearance.Options.UseFont = True
        Me.Chk_Prd_Low.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Prd_Low.Properties.Caption = "ไฮไลท์ จำนวนใก้ลหมด"
        Me.Chk_Prd_Low.Size = New System.Drawing.Size(196, 20)
        Me.Chk_Prd_Low.TabIndex = 21
        '
        'btn_Exprot_Excel
        '
        Me.btn_Exprot_Excel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exprot_Excel.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Exprot_Excel.Appearance.Options.UseFont = True
        Me.btn_Exprot_Excel.Appearance.Options.UseForeColor = True
        Me.btn_Exprot_Excel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Exprot_Excel.ImageOptions.Image = CType(resources.GetObject("btn_Exprot_Excel.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Exprot_Excel.Location = New System.Drawing.Point(1322, 41)
        Me.btn_Exprot_Excel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Exprot_Excel.Name = "btn_Exprot_Excel"
        Me.btn_Exprot_Excel.Size = New System.Drawing.Size(148, 27)
        Me.btn_Exprot_Excel.TabIndex = 20
        Me.btn_Exprot_Excel.Text = "Export Excel"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(368, 8)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(71, 25)
        Me.CheckButton1.TabIndex = 19
        Me.CheckButton1.Text = "Reset"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(29, 11)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "กลุ่มสินค้า"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.Gray
        Me.txt_Search.Location = New System.Drawing.Point(90, 40)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(275, 23)
        Me.txt_Search.TabIndex = 15
        Me.txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า"
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 92)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1589, 500)
        Me.PanelControl2.TabIndex = 3
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Controls.Add(Me.PanelControl3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1585, 496)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "รายการสินค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1581, 410)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "วันที่สร้าง"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "หมายเลขสินค้า"
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ชื่อสินค้า"
        Me.ColumnHeader4.Width = 150
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "รายละเอียดสินค้า"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "จำนวนหน่วยหลัก/คงเหลือ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 160
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "จำนวนภายในหน่วยหลัก/หน่วย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 160
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "จำนวนหน่วยย่อย/คงเหลือ"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 160
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "แต้ม (Point)"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 100
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "รูปแบบของหน่วยนับ"
        Me.ColumnHeader20.Width = 160
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "รูปแบบสต็อก"
        Me.ColumnHeader21.Width = 160
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "จำนวนที่มีการรับเข้า"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 140
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "จำนวนที่ตัดขาย"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 140
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "จำนวนที่ตัดเบิก(ใช้ภายใน)"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 160
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "จำนวนคงเหลือ(ที่คำนวนได้/ณ วันที่)"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 200
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "ส่วนต่างของจำนวน"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 160
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Chk_Balance, Me.ToolStrip_Chk_Balance_RePaer})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(348, 48)
        '
        'ToolStrip_Chk_Balance
        '
        Me.ToolStrip_Chk_Balance.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip_Chk_Balance.Image = CType(resources.GetObject("ToolStrip_Chk_Balance.Image"), System.Drawing.Image)
        Me.ToolStrip_Chk_Balance.Name = "ToolStrip_Chk_Balance"
        Me.ToolStrip_Chk_Balance.Size = New System.Drawing.Size(347, 22)
        Me.ToolStrip_Chk_Balance.Text = "Check Balance Stock ตรวจสอบความสมดุลของสต็อกสินค้า"
        '
        'ToolStrip_Chk_Balance_RePaer
        '
        Me.ToolStrip_Chk_Balance_RePaer.ForeColor = System.Drawing.Color.Red
        Me.ToolStrip_Chk_Balance_RePaer.Image = CType(resources.GetObject("ToolStrip_Chk_Balance_RePaer.Image"), System.Drawing.Image)
        Me.ToolStrip_Chk_Balance_RePaer.Name = "ToolStrip_Chk_Balance_RePaer"
        Me.ToolStrip_Chk_Balance_RePaer.Size = New System.Drawing.Size(347, 22)
        Me.ToolStrip_Chk_Balance_RePaer.Text = "ReBalance Stock ปรับสต็อกให้สมดุลการรับเข้า-ออก"
        '
        'frm_Product_Stock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1589, 592)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Product_Stock.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Product_Stock"
        Me.Text = "จำนวนสต็อกสินค้าคงเหลือ"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CHK_Stock_Balance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHK_Stock_END_Date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Prd_Low.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Comb_grp As ComboBox
    Friend WithEvents Chk_Prd_Low As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btn_Exprot_Excel As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents Chk_Amount As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader24 As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents ColumnHeader26 As ColumnHeader
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Balanc As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Sale As TextBox
    Friend WithEvents txt_Total_Cos As TextBox
    Friend WithEvents Txt_Total_Exten As TextBox
    Friend WithEvents txt_Total_Qty_Main As TextBox
    Friend WithEvents txt_Total_Qty As TextBox
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ToolStrip_Chk_Balance As ToolStripMenuItem
    Friend WithEvents ToolStrip_Chk_Balance_RePaer As ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents CHK_Stock_END_Date As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CHK_Stock_Balance As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
End Class
