<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Report_Stock_Product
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
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Report_Stock_Product))
        Me.Report_Produck_Stock1 = New ElvoVio._0._0.Report_Produck_Stock()
        Me.ComBo_Group_Prd = New System.Windows.Forms.ComboBox()
        Me.Lbl_Show = New DevExpress.XtraEditors.LabelControl()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.ReportViewer_Sale = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Combo_Prd_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Stock_Check1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Stock_Check2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Stock_Check3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Lot_Number = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Lot_Number2 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Report_Produck_Stock1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Report_Produck_Stock1
        '
        Me.Report_Produck_Stock1.Name = "Report_Produck_Stock"
        '
        'ComBo_Group_Prd
        '
        Me.ComBo_Group_Prd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComBo_Group_Prd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComBo_Group_Prd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComBo_Group_Prd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComBo_Group_Prd.ForeColor = System.Drawing.Color.Black
        Me.ComBo_Group_Prd.FormattingEnabled = True
        Me.ComBo_Group_Prd.Location = New System.Drawing.Point(80, 12)
        Me.ComBo_Group_Prd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComBo_Group_Prd.Name = "ComBo_Group_Prd"
        Me.ComBo_Group_Prd.Size = New System.Drawing.Size(220, 26)
        Me.ComBo_Group_Prd.TabIndex = 59
        Me.ComBo_Group_Prd.Text = "ทั้งหมด"
        '
        'Lbl_Show
        '
        Me.Lbl_Show.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Show.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Show.Appearance.Options.UseFont = True
        Me.Lbl_Show.Appearance.Options.UseForeColor = True
        Me.Lbl_Show.Location = New System.Drawing.Point(12, 17)
        Me.Lbl_Show.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Show.Name = "Lbl_Show"
        Me.Lbl_Show.Size = New System.Drawing.Size(54, 16)
        Me.Lbl_Show.TabIndex = 58
        Me.Lbl_Show.Text = "กลุ่มสินค้า"
        '
        'ReportBook1
        '
        Me.ReportBook1.Reports.Add(Me.Report_Produck_Stock1)
        InstanceReportSource1.ReportDocument = Me.Report_Produck_Stock1
        InstanceReportSource2.ReportDocument = Me.Report_Produck_Stock1
        Me.ReportBook1.ReportSources.Add(InstanceReportSource1)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource2)
        '
        'ReportViewer_Sale
        '
        Me.ReportViewer_Sale.AccessibilityKeyMap = Nothing
        Me.ReportViewer_Sale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_Sale.Location = New System.Drawing.Point(0, 63)
        Me.ReportViewer_Sale.Margin = New System.Windows.Forms.Padding(5)
        Me.ReportViewer_Sale.Name = "ReportViewer_Sale"
        Me.ReportViewer_Sale.Size = New System.Drawing.Size(1013, 520)
        Me.ReportViewer_Sale.TabIndex = 2
        Me.ReportViewer_Sale.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Combo_Prd_Name)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.ComBo_Group_Prd)
        Me.PanelControl1.Controls.Add(Me.Lbl_Show)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1013, 63)
        Me.PanelControl1.TabIndex = 3
        '
        'Combo_Prd_Name
        '
        Me.Combo_Prd_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Prd_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Prd_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Prd_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Prd_Name.ForeColor = System.Drawing.Color.Black
        Me.Combo_Prd_Name.FormattingEnabled = True
        Me.Combo_Prd_Name.Location = New System.Drawing.Point(394, 12)
        Me.Combo_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Prd_Name.Name = "Combo_Prd_Name"
        Me.Combo_Prd_Name.Size = New System.Drawing.Size(198, 26)
        Me.Combo_Prd_Name.TabIndex = 63
        Me.Combo_Prd_Name.Text = "ทั้งหมด"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(329, 18)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 62
        Me.LabelControl1.Text = "ชื่อสินค้า"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = My.Resources.Resources.printpreview_32x32
        Me.CheckButton1.Location = New System.Drawing.Point(612, 5)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(151, 41)
        Me.CheckButton1.TabIndex = 0
        Me.CheckButton1.Text = "แสดงรายงาน"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(393, 118)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(392, 38)
        Me.ToolStripMenuItem2.Text = "1. รับเข้าและขายสินค้า"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Stock_Check1, Me.Btn_Stock_Check2, Me.Btn_Stock_Check3})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(392, 38)
        Me.ToolStripMenuItem1.Text = "2. สต็อกสินค้าคงเหลือ"
        '
        'Btn_Stock_Check1
        '
        Me.Btn_Stock_Check1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Stock_Check1.Image = CType(resources.GetObject("Btn_Stock_Check1.Image"), System.Drawing.Image)
        Me.Btn_Stock_Check1.Name = "Btn_Stock_Check1"
        Me.Btn_Stock_Check1.Size = New System.Drawing.Size(302, 30)
        Me.Btn_Stock_Check1.Text = "1. แยกตามกลุ่มสินค้า"
        '
        'Btn_Stock_Check2
        '
        Me.Btn_Stock_Check2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Stock_Check2.Image = CType(resources.GetObject("Btn_Stock_Check2.Image"), System.Drawing.Image)
        Me.Btn_Stock_Check2.Name = "Btn_Stock_Check2"
        Me.Btn_Stock_Check2.Size = New System.Drawing.Size(302, 30)
        Me.Btn_Stock_Check2.Text = "2. เรียงตามรายชื่อสินค้า A - Z"
        '
        'Btn_Stock_Check3
        '
        Me.Btn_Stock_Check3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Stock_Check3.Image = CType(resources.GetObject("Btn_Stock_Check3.Image"), System.Drawing.Image)
        Me.Btn_Stock_Check3.Name = "Btn_Stock_Check3"
        Me.Btn_Stock_Check3.Size = New System.Drawing.Size(302, 30)
        Me.Btn_Stock_Check3.Text = "3. เรียงตามจำนวนสินค้า A - Z"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Lot_Number, Me.Btn_Lot_Number2})
        Me.ToolStripMenuItem3.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(392, 38)
        Me.ToolStripMenuItem3.Text = "3. สต็อกสินค้าคงเหลือ (ตามล็อตการผลิต)"
        '
        'Btn_Lot_Number
        '
        Me.Btn_Lot_Number.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Lot_Number.Image = CType(resources.GetObject("Btn_Lot_Number.Image"), System.Drawing.Image)
        Me.Btn_Lot_Number.Name = "Btn_Lot_Number"
        Me.Btn_Lot_Number.Size = New System.Drawing.Size(307, 30)
        Me.Btn_Lot_Number.Text = "1. แสดงตาม (เลขล็อตการผลิต)"
        '
        'Btn_Lot_Number2
        '
        Me.Btn_Lot_Number2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Lot_Number2.Image = CType(resources.GetObject("Btn_Lot_Number2.Image"), System.Drawing.Image)
        Me.Btn_Lot_Number2.Name = "Btn_Lot_Number2"
        Me.Btn_Lot_Number2.Size = New System.Drawing.Size(307, 30)
        Me.Btn_Lot_Number2.Text = "2. แสดงตาม (ชื่อกลุ่มสินค้า) "
        '
        'frm_Report_Stock_Product
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 583)
        Me.Controls.Add(Me.ReportViewer_Sale)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Report_Stock_Product.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Report_Stock_Product"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายงานสต็อกสินค้าคงเหลือ"
        CType(Me.Report_Produck_Stock1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ComBo_Group_Prd As ComboBox
    Friend WithEvents Lbl_Show As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents ReportViewer_Sale As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Report_Produck_Stock1 As Report_Produck_Stock
    Friend WithEvents Combo_Prd_Name As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents Btn_Lot_Number As ToolStripMenuItem
    Friend WithEvents Btn_Lot_Number2 As ToolStripMenuItem
    Friend WithEvents Btn_Stock_Check1 As ToolStripMenuItem
    Friend WithEvents Btn_Stock_Check2 As ToolStripMenuItem
    Friend WithEvents Btn_Stock_Check3 As ToolStripMenuItem
End Class
