<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Balanch_Cost_Price_D_M_Y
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Balanch_Cost_Price_D_M_Y))
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.Txt_Total_Balanch_Persen = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Balanch = New System.Windows.Forms.TextBox()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price_Next_vat = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Vat = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price_next = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Discount = New System.Windows.Forms.TextBox()
        Me.txt_Total_Sale = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Cost = New System.Windows.Forms.TextBox()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Status_Bil = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2_Graf = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit4_Balanch = New DevExpress.XtraEditors.CheckEdit()
        Me.ComboBox_Chart_Type = New System.Windows.Forms.ComboBox()
        Me.CheckEdit3_Sale = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2_Discount = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1_Cost = New DevExpress.XtraEditors.CheckEdit()
        Me.RadioButton3_Year = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Mouth = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_Day = New System.Windows.Forms.RadioButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader0 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl2_Graf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2_Graf.SuspendLayout()
        CType(Me.CheckEdit4_Balanch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2_Discount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1_Cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 191
        '
        'Txt_Total_Balanch_Persen
        '
        Me.Txt_Total_Balanch_Persen.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Balanch_Persen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Balanch_Persen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Balanch_Persen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Balanch_Persen.ForeColor = System.Drawing.Color.Green
        Me.Txt_Total_Balanch_Persen.Location = New System.Drawing.Point(1091, 2)
        Me.Txt_Total_Balanch_Persen.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Balanch_Persen.Multiline = True
        Me.Txt_Total_Balanch_Persen.Name = "Txt_Total_Balanch_Persen"
        Me.Txt_Total_Balanch_Persen.ReadOnly = True
        Me.Txt_Total_Balanch_Persen.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Balanch_Persen.TabIndex = 147
        Me.Txt_Total_Balanch_Persen.Text = "0.00"
        Me.Txt_Total_Balanch_Persen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(139, 32)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(130, 18)
        Me.TextBox5.TabIndex = 145
        Me.TextBox5.Text = "รวมต้นทุน"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Balanch
        '
        Me.Txt_Total_Balanch.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Balanch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Balanch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Balanch.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Balanch.ForeColor = System.Drawing.Color.Green
        Me.Txt_Total_Balanch.Location = New System.Drawing.Point(955, 2)
        Me.Txt_Total_Balanch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Balanch.Multiline = True
        Me.Txt_Total_Balanch.Name = "Txt_Total_Balanch"
        Me.Txt_Total_Balanch.ReadOnly = True
        Me.Txt_Total_Balanch.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Balanch.TabIndex = 146
        Me.Txt_Total_Balanch.Text = "0.00"
        Me.Txt_Total_Balanch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ราคาขายสุทธิ"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ภาษีมูลค่าเพิ่ม"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 140
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(1091, 32)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(130, 18)
        Me.TextBox6.TabIndex = 146
        Me.TextBox6.Text = "รวมผลกำไร (%)"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Price_Next_vat
        '
        Me.Txt_Total_Price_Next_vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price_Next_vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Price_Next_vat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Price_Next_vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price_Next_vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price_Next_vat.Location = New System.Drawing.Point(819, 2)
        Me.Txt_Total_Price_Next_vat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Price_Next_vat.Multiline = True
        Me.Txt_Total_Price_Next_vat.Name = "Txt_Total_Price_Next_vat"
        Me.Txt_Total_Price_Next_vat.ReadOnly = True
        Me.Txt_Total_Price_Next_vat.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Price_Next_vat.TabIndex = 145
        Me.Txt_Total_Price_Next_vat.Text = "0.00"
        Me.Txt_Total_Price_Next_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(819, 32)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(130, 18)
        Me.TextBox4.TabIndex = 144
        Me.TextBox4.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Vat
        '
        Me.Txt_Total_Vat.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Vat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Vat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Vat.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Vat.Location = New System.Drawing.Point(683, 2)
        Me.Txt_Total_Vat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Vat.Multiline = True
        Me.Txt_Total_Vat.Name = "Txt_Total_Vat"
        Me.Txt_Total_Vat.ReadOnly = True
        Me.Txt_Total_Vat.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Vat.TabIndex = 144
        Me.Txt_Total_Vat.Text = "0.00"
        Me.Txt_Total_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(955, 32)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(130, 18)
        Me.TextBox7.TabIndex = 147
        Me.TextBox7.Text = "รวมผลกำไร"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Price_next
        '
        Me.Txt_Total_Price_next.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price_next.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Price_next.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Price_next.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price_next.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Price_next.Location = New System.Drawing.Point(547, 2)
        Me.Txt_Total_Price_next.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Price_next.Multiline = True
        Me.Txt_Total_Price_next.Name = "Txt_Total_Price_next"
        Me.Txt_Total_Price_next.ReadOnly = True
        Me.Txt_Total_Price_next.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Price_next.TabIndex = 143
        Me.Txt_Total_Price_next.Text = "0.00"
        Me.Txt_Total_Price_next.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(683, 32)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(130, 18)
        Me.TextBox3.TabIndex = 143
        Me.TextBox3.Text = "ภาษีมูลค่าเพิ่ม"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Discount
        '
        Me.Txt_Total_Discount.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Discount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Discount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Discount.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Discount.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Discount.Location = New System.Drawing.Point(411, 2)
        Me.Txt_Total_Discount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Discount.Multiline = True
        Me.Txt_Total_Discount.Name = "Txt_Total_Discount"
        Me.Txt_Total_Discount.ReadOnly = True
        Me.Txt_Total_Discount.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Discount.TabIndex = 142
        Me.Txt_Total_Discount.Text = "0.00"
        Me.Txt_Total_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Total_Sale
        '
        Me.txt_Total_Sale.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Total_Sale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Total_Sale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Total_Sale.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Total_Sale.Location = New System.Drawing.Point(275, 32)
        Me.txt_Total_Sale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Total_Sale.Name = "txt_Total_Sale"
        Me.txt_Total_Sale.ReadOnly = True
        Me.txt_Total_Sale.Size = New System.Drawing.Size(130, 18)
        Me.txt_Total_Sale.TabIndex = 140
        Me.txt_Total_Sale.Text = "รวมราคาขาย"
        Me.txt_Total_Sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Price.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Price.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Price.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Price.Location = New System.Drawing.Point(275, 2)
        Me.Txt_Total_Price.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Price.Multiline = True
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.ReadOnly = True
        Me.Txt_Total_Price.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Price.TabIndex = 141
        Me.Txt_Total_Price.Text = "0.00"
        Me.Txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(411, 32)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(130, 18)
        Me.TextBox1.TabIndex = 141
        Me.TextBox1.Text = "รวมส่วนลด"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_Cost
        '
        Me.Txt_Total_Cost.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Cost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Cost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Total_Cost.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Cost.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Cost.Location = New System.Drawing.Point(139, 2)
        Me.Txt_Total_Cost.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Cost.Multiline = True
        Me.Txt_Total_Cost.Name = "Txt_Total_Cost"
        Me.Txt_Total_Cost.ReadOnly = True
        Me.Txt_Total_Cost.Size = New System.Drawing.Size(130, 26)
        Me.Txt_Total_Cost.TabIndex = 140
        Me.Txt_Total_Cost.Text = "0.00"
        Me.Txt_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ผลกำไร (%)"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 140
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Balanch_Persen, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Balanch, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Price_Next_vat, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Vat, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Price_next, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Discount, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_Total_Sale, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Price, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_Total_Cost, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2, 4, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 567)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.72414!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.27586!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1360, 58)
        Me.TableLayoutPanel1.TabIndex = 139
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(547, 32)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(130, 18)
        Me.TextBox2.TabIndex = 142
        Me.TextBox2.Text = "รวมราคาขายสุทธิ"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ส่วนลด"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "ผลกำไร"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 140
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ราคาขาย"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 140
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1364, 114)
        Me.PanelControl1.TabIndex = 95
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Txt_Status_Bil)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.GroupControl2_Graf)
        Me.GroupBox1.Controls.Add(Me.RadioButton3_Year)
        Me.GroupBox1.Controls.Add(Me.RadioButton2_Mouth)
        Me.GroupBox1.Controls.Add(Me.RadioButton1_Day)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1341, 99)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "เลือกแสดงข้อมูลระหว่างวันที่- ถึงวันที่ ( แสดงผลกำไร ประจำวัน-เดือน-ปี )"
        '
        'Txt_Status_Bil
        '
        Me.Txt_Status_Bil.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Txt_Status_Bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status_Bil.Location = New System.Drawing.Point(633, 33)
        Me.Txt_Status_Bil.Name = "Txt_Status_Bil"
        Me.Txt_Status_Bil.ReadOnly = True
        Me.Txt_Status_Bil.Size = New System.Drawing.Size(120, 26)
        Me.Txt_Status_Bil.TabIndex = 173
        Me.Txt_Status_Bil.Text = "รับสินค้ากลับแล้ว"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(562, 38)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl1.TabIndex = 172
        Me.LabelControl1.Text = "สถานะบิล :"
        '
        'GroupControl2_Graf
        '
        Me.GroupControl2_Graf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2_Graf.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl2_Graf.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2_Graf.Controls.Add(Me.CheckEdit4_Balanch)
        Me.GroupControl2_Graf.Controls.Add(Me.ComboBox_Chart_Type)
        Me.GroupControl2_Graf.Controls.Add(Me.CheckEdit3_Sale)
        Me.GroupControl2_Graf.Controls.Add(Me.CheckEdit2_Discount)
        Me.GroupControl2_Graf.Controls.Add(Me.CheckEdit1_Cost)
        Me.GroupControl2_Graf.Location = New System.Drawing.Point(769, 23)
        Me.GroupControl2_Graf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2_Graf.Name = "GroupControl2_Graf"
        Me.GroupControl2_Graf.Size = New System.Drawing.Size(566, 70)
        Me.GroupControl2_Graf.TabIndex = 171
        Me.GroupControl2_Graf.Text = "การแสดงเส้นกราฟ"
        '
        'CheckEdit4_Balanch
        '
        Me.CheckEdit4_Balanch.Location = New System.Drawing.Point(387, 34)
        Me.CheckEdit4_Balanch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit4_Balanch.Name = "CheckEdit4_Balanch"
        Me.CheckEdit4_Balanch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit4_Balanch.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckEdit4_Balanch.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4_Balanch.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit4_Balanch.Properties.Caption = "ผลกำไร"
        Me.CheckEdit4_Balanch.Size = New System.Drawing.Size(74, 20)
        Me.CheckEdit4_Balanch.TabIndex = 69
        Me.CheckEdit4_Balanch.Tag = " "
        '
        'ComboBox_Chart_Type
        '
        Me.ComboBox_Chart_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Chart_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Chart_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Chart_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_Chart_Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Chart_Type.FormattingEnabled = True
        Me.ComboBox_Chart_Type.Items.AddRange(New Object() {"Column", "Line", "Line Spline"})
        Me.ComboBox_Chart_Type.Location = New System.Drawing.Point(13, 34)
        Me.ComboBox_Chart_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_Chart_Type.Name = "ComboBox_Chart_Type"
        Me.ComboBox_Chart_Type.Size = New System.Drawing.Size(122, 25)
        Me.ComboBox_Chart_Type.TabIndex = 68
        Me.ComboBox_Chart_Type.Tag = ""
        Me.ComboBox_Chart_Type.Text = "Column"
        '
        'CheckEdit3_Sale
        '
        Me.CheckEdit3_Sale.Location = New System.Drawing.Point(297, 34)
        Me.CheckEdit3_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit3_Sale.Name = "CheckEdit3_Sale"
        Me.CheckEdit3_Sale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit3_Sale.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckEdit3_Sale.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3_Sale.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit3_Sale.Properties.Caption = "ราคาขาย"
        Me.CheckEdit3_Sale.Size = New System.Drawing.Size(84, 20)
        Me.CheckEdit3_Sale.TabIndex = 2
        '
        'CheckEdit2_Discount
        '
        Me.CheckEdit2_Discount.Location = New System.Drawing.Point(219, 34)
        Me.CheckEdit2_Discount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit2_Discount.Name = "CheckEdit2_Discount"
        Me.CheckEdit2_Discount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit2_Discount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckEdit2_Discount.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2_Discount.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit2_Discount.Properties.Caption = "ส่วนลด"
        Me.CheckEdit2_Discount.Size = New System.Drawing.Size(72, 20)
        Me.CheckEdit2_Discount.TabIndex = 1
        '
        'CheckEdit1_Cost
        '
        Me.CheckEdit1_Cost.Location = New System.Drawing.Point(146, 34)
        Me.CheckEdit1_Cost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit1_Cost.Name = "CheckEdit1_Cost"
        Me.CheckEdit1_Cost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1_Cost.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckEdit1_Cost.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1_Cost.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1_Cost.Properties.Caption = "ต้นทุน"
        Me.CheckEdit1_Cost.Size = New System.Drawing.Size(67, 20)
        Me.CheckEdit1_Cost.TabIndex = 0
        '
        'RadioButton3_Year
        '
        Me.RadioButton3_Year.AutoSize = True
        Me.RadioButton3_Year.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3_Year.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton3_Year.Location = New System.Drawing.Point(629, 65)
        Me.RadioButton3_Year.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3_Year.Name = "RadioButton3_Year"
        Me.RadioButton3_Year.Size = New System.Drawing.Size(83, 23)
        Me.RadioButton3_Year.TabIndex = 170
        Me.RadioButton3_Year.Text = "( รายปี )"
        Me.RadioButton3_Year.UseVisualStyleBackColor = True
        '
        'RadioButton2_Mouth
        '
        Me.RadioButton2_Mouth.AutoSize = True
        Me.RadioButton2_Mouth.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2_Mouth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton2_Mouth.Location = New System.Drawing.Point(344, 65)
        Me.RadioButton2_Mouth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_Mouth.Name = "RadioButton2_Mouth"
        Me.RadioButton2_Mouth.Size = New System.Drawing.Size(108, 23)
        Me.RadioButton2_Mouth.TabIndex = 169
        Me.RadioButton2_Mouth.Text = "( รายเดือน )"
        Me.RadioButton2_Mouth.UseVisualStyleBackColor = True
        '
        'RadioButton1_Day
        '
        Me.RadioButton1_Day.AutoSize = True
        Me.RadioButton1_Day.Checked = True
        Me.RadioButton1_Day.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1_Day.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1_Day.Location = New System.Drawing.Point(86, 65)
        Me.RadioButton1_Day.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Day.Name = "RadioButton1_Day"
        Me.RadioButton1_Day.Size = New System.Drawing.Size(91, 23)
        Me.RadioButton1_Day.TabIndex = 168
        Me.RadioButton1_Day.TabStop = True
        Me.RadioButton1_Day.Text = "( รายวัน )"
        Me.RadioButton1_Day.UseVisualStyleBackColor = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(291, 38)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl2.TabIndex = 165
        Me.LabelControl2.Text = "ถึงวันที่"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(15, 38)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl5.TabIndex = 163
        Me.LabelControl5.Text = "วันที่ใบเสร็จ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(100, 34)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(176, 25)
        Me.DateTimePicker1.TabIndex = 162
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(344, 34)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(196, 25)
        Me.DateTimePicker2.TabIndex = 164
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.ListView1)
        Me.GroupControl3.Controls.Add(Me.SplitterControl1)
        Me.GroupControl3.Controls.Add(Me.Chart1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 114)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1364, 627)
        Me.GroupControl3.TabIndex = 96
        Me.GroupControl3.Text = "รายการผลกำไร"
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader0, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 32)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1360, 316)
        Me.ListView1.TabIndex = 138
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader0
        '
        Me.ColumnHeader0.Text = "*"
        Me.ColumnHeader0.Width = 30
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "วัน / เดือน / ปี "
        Me.ColumnHeader1.Width = 180
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ราคาต้นทุน"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 140
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl1.Location = New System.Drawing.Point(2, 348)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1360, 6)
        Me.SplitterControl1.TabIndex = 141
        Me.SplitterControl1.TabStop = False
        '
        'Chart1
        '
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.LabelAutoFitMaxFontSize = 14
        ChartArea1.AxisX.LabelAutoFitMinFontSize = 10
        ChartArea1.AxisX.MaximumAutoSize = 80.0!
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Bottom
        Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.ForeColor = System.Drawing.Color.Navy
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Legend1.TitleAlignment = System.Drawing.StringAlignment.Near
        Legend1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(2, 354)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.Red
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.LabelBorderWidth = 2
        Series1.LabelForeColor = System.Drawing.Color.Red
        Series1.Legend = "Legend1"
        Series1.LegendText = "รวม ต้นทุนสินค้า-บริการ"
        Series1.Name = "Series1"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series2.Legend = "Legend1"
        Series2.LegendText = "รวม ส่วนลด"
        Series2.Name = "Series2"
        Series3.ChartArea = "ChartArea1"
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.LegendText = "รวม ราคาขายสินค้า-บริการ"
        Series3.Name = "Series3"
        Series4.ChartArea = "ChartArea1"
        Series4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series4.Legend = "Legend1"
        Series4.LegendText = "รวม ผลกำไร"
        Series4.Name = "Series4"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(1360, 271)
        Me.Chart1.TabIndex = 140
        Me.Chart1.Text = "Chart1"
        Title1.DockingOffset = 4
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.ForeColor = System.Drawing.Color.Navy
        Title1.Name = "Title1_Top"
        Title1.Text = "กราฟแสดงการเคลื่อนไหว"
        Title2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Title2.Name = "Title1_Bottom"
        Title2.Text = "ช่วงระยะเวลา  เดือน / ปี"
        Title3.BorderWidth = 2
        Title3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Title3.DockingOffset = 2
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Title3.Name = "Title1_Left"
        Title3.Text = "รวม ยอด"
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.Titles.Add(Title2)
        Me.Chart1.Titles.Add(Title3)
        '
        'Balanch_Cost_Price_D_M_Y
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1364, 741)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Balanch_Cost_Price_D_M_Y.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Balanch_Cost_Price_D_M_Y"
        Me.Text = "ผลกำไรประจำวัน-เดือน-ปี"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl2_Graf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2_Graf.ResumeLayout(False)
        CType(Me.CheckEdit4_Balanch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2_Discount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1_Cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Txt_Total_Balanch_Persen As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Balanch As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Price_Next_vat As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Vat As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Price_next As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Discount As System.Windows.Forms.TextBox
    Friend WithEvents txt_Total_Sale As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Price As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_Cost As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents RadioButton3_Year As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_Mouth As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_Day As System.Windows.Forms.RadioButton
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupControl2_Graf As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckEdit4_Balanch As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ComboBox_Chart_Type As System.Windows.Forms.ComboBox
    Friend WithEvents CheckEdit3_Sale As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2_Discount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1_Cost As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Txt_Status_Bil As System.Windows.Forms.TextBox
End Class
