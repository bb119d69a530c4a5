<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Report_Stock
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Show_Report = New System.Windows.Forms.Button()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Report_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Cus_Stock = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Cus_Bil = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Cus_Customer = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Stoct = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Stoct1_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Stoct1_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Stock_Lot = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_Report_Storage = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.Lbl_Title)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1215, 98)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.Btn_Show_Report)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(2, 30)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1211, 54)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ค้นหาข้อมูล"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(279, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl3.TabIndex = 67
        Me.LabelControl3.Text = "ถึงวันที่"
        '
        'Btn_Show_Report
        '
        Me.Btn_Show_Report.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show_Report.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Show_Report.Image = My.Resources.Resources.printpreview_16x16
        Me.Btn_Show_Report.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Show_Report.Location = New System.Drawing.Point(563, 12)
        Me.Btn_Show_Report.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Show_Report.Name = "Btn_Show_Report"
        Me.Btn_Show_Report.Size = New System.Drawing.Size(179, 33)
        Me.Btn_Show_Report.TabIndex = 49
        Me.Btn_Show_Report.Text = "แสดงรายงาน"
        Me.Btn_Show_Report.UseVisualStyleBackColor = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 66
        Me.LabelControl2.Text = "จากวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(326, 17)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker2.TabIndex = 65
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(75, 16)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker1.TabIndex = 64
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(2, 2)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1211, 28)
        Me.Lbl_Title.TabIndex = 48
        Me.Lbl_Title.Text = "แสดงรายงานสต็อกสินค้า"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AccessibilityKeyMap = Nothing
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 98)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1215, 463)
        Me.ReportViewer1.TabIndex = 6
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_1, Me.Btn_Report_Cus_Stock, Me.Btn_Report_Stoct})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(273, 178)
        '
        'Btn_Report_1
        '
        Me.Btn_Report_1.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Report_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Report_1.Image = My.Resources.Resources.Delivery_50
        Me.Btn_Report_1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_1.Name = "Btn_Report_1"
        Me.Btn_Report_1.Size = New System.Drawing.Size(272, 58)
        Me.Btn_Report_1.Text = "1. การรับเข้าสินค้า"
        '
        'Btn_Report_Cus_Stock
        '
        Me.Btn_Report_Cus_Stock.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Cus_Bil, Me.Btn_Report_Cus_Customer})
        Me.Btn_Report_Cus_Stock.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Report_Cus_Stock.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Report_Cus_Stock.Image = My.Resources.Resources.Deliverytruck_50
        Me.Btn_Report_Cus_Stock.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Cus_Stock.Name = "Btn_Report_Cus_Stock"
        Me.Btn_Report_Cus_Stock.Size = New System.Drawing.Size(272, 58)
        Me.Btn_Report_Cus_Stock.Text = "2. การตัดเบิกสินค้า"
        '
        'Btn_Report_Cus_Bil
        '
        Me.Btn_Report_Cus_Bil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Report_Cus_Bil.Image = My.Resources.Resources.right_icon1
        Me.Btn_Report_Cus_Bil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Cus_Bil.Name = "Btn_Report_Cus_Bil"
        Me.Btn_Report_Cus_Bil.Size = New System.Drawing.Size(327, 38)
        Me.Btn_Report_Cus_Bil.Text = "2.1 แสดง-รายการบิลเอกสาร"
        '
        'Btn_Report_Cus_Customer
        '
        Me.Btn_Report_Cus_Customer.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Report_Cus_Customer.Image = My.Resources.Resources.right_icon1
        Me.Btn_Report_Cus_Customer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Cus_Customer.Name = "Btn_Report_Cus_Customer"
        Me.Btn_Report_Cus_Customer.Size = New System.Drawing.Size(327, 38)
        Me.Btn_Report_Cus_Customer.Text = "2.2 แสดง-รายการตามชื่อลูกค้า"
        '
        'Btn_Report_Stoct
        '
        Me.Btn_Report_Stoct.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Stoct1_1, Me.Btn_Report_Stoct1_2, Me.Btn_Report_Stock_Lot, Me.Btn_Open_Report_Storage})
        Me.Btn_Report_Stoct.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Report_Stoct.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Report_Stoct.Image = My.Resources.Resources.Stock_Prd_Boxs_01_45
        Me.Btn_Report_Stoct.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Stoct.Name = "Btn_Report_Stoct"
        Me.Btn_Report_Stoct.Size = New System.Drawing.Size(272, 58)
        Me.Btn_Report_Stoct.Text = "3. สต็อกสินค้าคงเหลือ"
        '
        'Btn_Report_Stoct1_1
        '
        Me.Btn_Report_Stoct1_1.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Stoct1_1.Image = My.Resources.Resources.right_icon1
        Me.Btn_Report_Stoct1_1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Stoct1_1.Name = "Btn_Report_Stoct1_1"
        Me.Btn_Report_Stoct1_1.Size = New System.Drawing.Size(343, 38)
        Me.Btn_Report_Stoct1_1.Text = "3.1 แสดงรายการสินค้าทั้งหมด"
        '
        'Btn_Report_Stoct1_2
        '
        Me.Btn_Report_Stoct1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Report_Stoct1_2.Image = My.Resources.Resources.right_icon1
        Me.Btn_Report_Stoct1_2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Stoct1_2.Name = "Btn_Report_Stoct1_2"
        Me.Btn_Report_Stoct1_2.Size = New System.Drawing.Size(343, 38)
        Me.Btn_Report_Stoct1_2.Text = "3.2 แสดงเฉพาะรายการที่มีจำนวน"
        '
        'Btn_Report_Stock_Lot
        '
        Me.Btn_Report_Stock_Lot.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Report_Stock_Lot.Image = My.Resources.Resources.right_icon1
        Me.Btn_Report_Stock_Lot.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Stock_Lot.Name = "Btn_Report_Stock_Lot"
        Me.Btn_Report_Stock_Lot.Size = New System.Drawing.Size(343, 38)
        Me.Btn_Report_Stock_Lot.Text = "3.3 สินค้าคงเหลือ(ประจำเลขล็อต)"
        '
        'Btn_Open_Report_Storage
        '
        Me.Btn_Open_Report_Storage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Btn_Open_Report_Storage.Image = My.Resources.Resources.right_icon1
        Me.Btn_Open_Report_Storage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Report_Storage.Name = "Btn_Open_Report_Storage"
        Me.Btn_Open_Report_Storage.Size = New System.Drawing.Size(343, 38)
        Me.Btn_Open_Report_Storage.Text = "3.4 สินค้าคงเหลือ(ประจำช่องเก็บ)"
        '
        'frm_Report_Stock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1215, 561)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Report_Stock"
        Me.Text = "แสดงรายสต็อกสินค้า"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Btn_Show_Report As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Report_1 As ToolStripMenuItem
    Friend WithEvents Btn_Report_Cus_Stock As ToolStripMenuItem
    Friend WithEvents Btn_Report_Stoct As ToolStripMenuItem
    Friend WithEvents Btn_Report_Stoct1_1 As ToolStripMenuItem
    Friend WithEvents Btn_Report_Stoct1_2 As ToolStripMenuItem
    Friend WithEvents Btn_Report_Stock_Lot As ToolStripMenuItem
    Friend WithEvents Btn_Open_Report_Storage As ToolStripMenuItem
    Friend WithEvents Btn_Report_Cus_Bil As ToolStripMenuItem
    Friend WithEvents Btn_Report_Cus_Customer As ToolStripMenuItem
End Class
