<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Sale_Select_Car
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Sale_Select_Car))
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Status = New System.Windows.Forms.ComboBox()
        Me.CheckButton3_NewCar = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1_NewCus = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_TO_Form_Name = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Bran = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "รุ่นรถยนต์"
        Me.ColumnHeader8.Width = 180
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "เลขเครื่องยนต์"
        Me.ColumnHeader5.Width = 140
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "เลขตัวถัง"
        Me.ColumnHeader4.Width = 140
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เบอร์โทรศัพท์"
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ชื่อลูกค้า"
        Me.ColumnHeader6.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รหัสลูกค้า"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 133
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 30
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader6, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 2)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(983, 480)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "เลขทะเบียน"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 200
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "สีตัวรถ"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "หมายเหตุ"
        Me.ColumnHeader10.Width = 140
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ListView1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 106)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(987, 484)
        Me.PanelControl3.TabIndex = 24
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(991, 592)
        Me.PanelControl2.TabIndex = 7
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(987, 104)
        Me.PanelControl1.TabIndex = 23
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Status)
        Me.GroupBox1.Controls.Add(Me.CheckButton3_NewCar)
        Me.GroupBox1.Controls.Add(Me.CheckButton1_NewCus)
        Me.GroupBox1.Controls.Add(Me.Lbl_TO_Form_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Txt_Bran)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.CheckButton2)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(983, 96)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "กรองข้อมูล"
        '
        'Txt_Status
        '
        Me.Txt_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status.FormattingEnabled = True
        Me.Txt_Status.Items.AddRange(New Object() {"ทำงาน", "ลาออก"})
        Me.Txt_Status.Location = New System.Drawing.Point(70, 22)
        Me.Txt_Status.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(129, 25)
        Me.Txt_Status.TabIndex = 106
        Me.Txt_Status.Text = "ทั้งหมด"
        '
        'CheckButton3_NewCar
        '
        Me.CheckButton3_NewCar.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3_NewCar.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton3_NewCar.Appearance.Options.UseFont = True
        Me.CheckButton3_NewCar.Appearance.Options.UseForeColor = True
        Me.CheckButton3_NewCar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3_NewCar.ImageOptions.Image = My.Resources.Resources.driving_32x32
        Me.CheckButton3_NewCar.Location = New System.Drawing.Point(767, 51)
        Me.CheckButton3_NewCar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton3_NewCar.Name = "CheckButton3_NewCar"
        Me.CheckButton3_NewCar.Size = New System.Drawing.Size(122, 31)
        Me.CheckButton3_NewCar.TabIndex = 23
        Me.CheckButton3_NewCar.Text = "+ ข้อมูลรถยนต์"
        '
        'CheckButton1_NewCus
        '
        Me.CheckButton1_NewCus.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1_NewCus.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1_NewCus.Appearance.Options.UseFont = True
        Me.CheckButton1_NewCus.Appearance.Options.UseForeColor = True
        Me.CheckButton1_NewCus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1_NewCus.ImageOptions.Image = My.Resources.Resources.customer_32x32
        Me.CheckButton1_NewCus.Location = New System.Drawing.Point(647, 51)
        Me.CheckButton1_NewCus.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton1_NewCus.Name = "CheckButton1_NewCus"
        Me.CheckButton1_NewCus.Size = New System.Drawing.Size(104, 31)
        Me.CheckButton1_NewCus.TabIndex = 22
        Me.CheckButton1_NewCus.Text = "+ ชื่อลูกค้า"
        '
        'Lbl_TO_Form_Name
        '
        Me.Lbl_TO_Form_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TO_Form_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_TO_Form_Name.Appearance.Options.UseFont = True
        Me.Lbl_TO_Form_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_TO_Form_Name.Location = New System.Drawing.Point(438, 26)
        Me.Lbl_TO_Form_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_TO_Form_Name.Name = "Lbl_TO_Form_Name"
        Me.Lbl_TO_Form_Name.Size = New System.Drawing.Size(89, 14)
        Me.Lbl_TO_Form_Name.TabIndex = 57
        Me.Lbl_TO_Form_Name.Text = "TO_Form_Name"
        Me.Lbl_TO_Form_Name.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(7, 27)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl2.TabIndex = 107
        Me.LabelControl2.Text = "สถานะรถ :"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(438, 55)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(59, 28)
        Me.Btn_Search.TabIndex = 56
        Me.Btn_Search.Text = "ค้นหา"
        '
        'Txt_Bran
        '
        Me.Txt_Bran.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Bran.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Bran.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Bran.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bran.ForeColor = System.Drawing.Color.Black
        Me.Txt_Bran.FormattingEnabled = True
        Me.Txt_Bran.Location = New System.Drawing.Point(259, 21)
        Me.Txt_Bran.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Bran.Name = "Txt_Bran"
        Me.Txt_Bran.Size = New System.Drawing.Size(162, 25)
        Me.Txt_Bran.TabIndex = 104
        Me.Txt_Bran.Text = "ทั้งหมด"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(208, 25)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl5.TabIndex = 105
        Me.LabelControl5.Text = "ยี้ห้อรถ :"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.ImageOptions.Image = CType(resources.GetObject("CheckButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(509, 55)
        Me.CheckButton2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(59, 27)
        Me.CheckButton2.TabIndex = 21
        Me.CheckButton2.Text = "Reset"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(7, 59)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "ค้นทะเบียน"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(70, 55)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(351, 27)
        Me.txt_Search.TabIndex = 13
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_New_Sale_Select_Car
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 592)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Sale_Select_Car.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Name = "frm_New_Sale_Select_Car"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เลือกข้อมูลรถยนต์"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1_NewCus As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents CheckButton3_NewCar As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_TO_Form_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Status As ComboBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bran As ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
