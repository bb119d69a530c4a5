<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Report_Myservice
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Report_Myservice))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboDateBasis = New System.Windows.Forms.ComboBox()
        Me.Txt_Status_Bil = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Report_Dok = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Day = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Dok_Mouth = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Type_Service = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Amount_Prd_Name = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.ComboDateBasis)
        Me.GroupBox1.Controls.Add(Me.Txt_Status_Bil)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1091, 97)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "เลือกการแสดงรายงาน"
        '
        'ComboDateBasis
        '
        Me.ComboDateBasis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDateBasis.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDateBasis.Items.AddRange(New Object() {"วันที่ใบเสร็จ/รับเครื่องกลับ", "วันที่เข้าบริการ"})
        Me.ComboDateBasis.Location = New System.Drawing.Point(394, 58)
        Me.ComboDateBasis.Name = "ComboDateBasis"
        Me.ComboDateBasis.Size = New System.Drawing.Size(208, 26)
        Me.ComboDateBasis.TabIndex = 167
        '
        'Txt_Status_Bil
        '
        Me.Txt_Status_Bil.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status_Bil.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status_Bil.BackColor = System.Drawing.Color.White
        Me.Txt_Status_Bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Status_Bil.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status_Bil.FormattingEnabled = True
        Me.Txt_Status_Bil.Items.AddRange(New Object() {"อยู่ระหว่างการซ่อม", "รอลูกค้ามารับ", "รับสินค้ากลับแล้ว", "ส่งศูนย์บริการ", "ทั้งหมด"})
        Me.Txt_Status_Bil.Location = New System.Drawing.Point(112, 60)
        Me.Txt_Status_Bil.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Status_Bil.Name = "Txt_Status_Bil"
        Me.Txt_Status_Bil.Size = New System.Drawing.Size(217, 26)
        Me.Txt_Status_Bil.TabIndex = 166
        Me.Txt_Status_Bil.Text = "ทั้งหมด"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(339, 34)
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
        Me.LabelControl5.Location = New System.Drawing.Point(8, 31)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl5.TabIndex = 163
        Me.LabelControl5.Text = "วันที่เข้ารับบริการ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(112, 27)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(217, 25)
        Me.DateTimePicker1.TabIndex = 162
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(394, 27)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(208, 25)
        Me.DateTimePicker2.TabIndex = 164
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 64)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl1.TabIndex = 112
        Me.LabelControl1.Text = "สถานะบิลบริการ :"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = CType(resources.GetObject("Btn_Search.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Search.Location = New System.Drawing.Point(622, 46)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(169, 45)
        Me.Btn_Search.TabIndex = 111
        Me.Btn_Search.Text = "แสดงรายงาน"
        '
        'ReportBook1
        '
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AccessibilityKeyMap = Nothing
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 111)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1109, 485)
        Me.ReportViewer1.TabIndex = 175
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1109, 111)
        Me.PanelControl1.TabIndex = 176
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Dok, Me.Btn_Report_Type_Service, Me.Btn_Report_Amount_Prd_Name})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(398, 142)
        '
        'Btn_Report_Dok
        '
        Me.Btn_Report_Dok.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Day, Me.Btn_Report_Dok_Mouth})
        Me.Btn_Report_Dok.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Dok.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Dok.Image = CType(resources.GetObject("Btn_Report_Dok.Image"), System.Drawing.Image)
        Me.Btn_Report_Dok.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Dok.Name = "Btn_Report_Dok"
        Me.Btn_Report_Dok.Size = New System.Drawing.Size(397, 46)
        Me.Btn_Report_Dok.Text = "1. รายงาน - การบริการ"
        '
        'Btn_Report_Day
        '
        Me.Btn_Report_Day.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Day.Image = CType(resources.GetObject("Btn_Report_Day.Image"), System.Drawing.Image)
        Me.Btn_Report_Day.Name = "Btn_Report_Day"
        Me.Btn_Report_Day.Size = New System.Drawing.Size(220, 30)
        Me.Btn_Report_Day.Text = "1.1 แสดงรายวัน"
        '
        'Btn_Report_Dok_Mouth
        '
        Me.Btn_Report_Dok_Mouth.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Dok_Mouth.Image = CType(resources.GetObject("Btn_Report_Dok_Mouth.Image"), System.Drawing.Image)
        Me.Btn_Report_Dok_Mouth.Name = "Btn_Report_Dok_Mouth"
        Me.Btn_Report_Dok_Mouth.Size = New System.Drawing.Size(220, 30)
        Me.Btn_Report_Dok_Mouth.Text = "1.2 แสดงรายเดือน"
        '
        'Btn_Report_Type_Service
        '
        Me.Btn_Report_Type_Service.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Report_Type_Service.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Report_Type_Service.Image = CType(resources.GetObject("Btn_Report_Type_Service.Image"), System.Drawing.Image)
        Me.Btn_Report_Type_Service.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Type_Service.Name = "Btn_Report_Type_Service"
        Me.Btn_Report_Type_Service.Size = New System.Drawing.Size(397, 46)
        Me.Btn_Report_Type_Service.Text = "2. รายงาน - แยกประเภทสินค้า-บริการ"
        '
        'Btn_Report_Amount_Prd_Name
        '
        Me.Btn_Report_Amount_Prd_Name.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Report_Amount_Prd_Name.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Report_Amount_Prd_Name.Image = CType(resources.GetObject("Btn_Report_Amount_Prd_Name.Image"), System.Drawing.Image)
        Me.Btn_Report_Amount_Prd_Name.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Amount_Prd_Name.Name = "Btn_Report_Amount_Prd_Name"
        Me.Btn_Report_Amount_Prd_Name.Size = New System.Drawing.Size(397, 46)
        Me.Btn_Report_Amount_Prd_Name.Text = "3. รายงาน - จำนวนเครื่องที่เข้ารับบริการ"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(335, 62)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl3.TabIndex = 168
        Me.LabelControl3.Text = "วันที่กรอง"
        '
        'Frm_Report_Myservice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1109, 596)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Frm_Report_Myservice.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Frm_Report_Myservice"
        Me.Text = "รายงาน My Service"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Report_Dok As ToolStripMenuItem
    Friend WithEvents Btn_Report_Type_Service As ToolStripMenuItem
    Friend WithEvents Btn_Report_Amount_Prd_Name As ToolStripMenuItem
    Friend WithEvents Btn_Report_Day As ToolStripMenuItem
    Friend WithEvents Btn_Report_Dok_Mouth As ToolStripMenuItem
    Friend WithEvents Txt_Status_Bil As ComboBox
    Friend WithEvents ComboDateBasis As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
