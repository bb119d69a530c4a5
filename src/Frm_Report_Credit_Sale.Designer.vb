<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Report_Credit_Sale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Report_Credit_Sale))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.ReportViewer_Sale = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Report_sale_detail = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Sale_bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_payment = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1289, 48)
        Me.PanelControl1.TabIndex = 7
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(340, 13)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(172, 23)
        Me.DateTimePicker2.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(47, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "จากวันที่"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(99, 13)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(173, 23)
        Me.DateTimePicker1.TabIndex = 61
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(282, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "ถึงวันที่"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.CheckButton1.Location = New System.Drawing.Point(564, 11)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(148, 30)
        Me.CheckButton1.TabIndex = 0
        Me.CheckButton1.Text = "แสดงรายงาน"
        '
        'ReportBook1
        '
        '
        'ReportViewer_Sale
        '
        Me.ReportViewer_Sale.AccessibilityKeyMap = Nothing
        Me.ReportViewer_Sale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_Sale.Location = New System.Drawing.Point(0, 48)
        Me.ReportViewer_Sale.Margin = New System.Windows.Forms.Padding(5)
        Me.ReportViewer_Sale.Name = "ReportViewer_Sale"
        Me.ReportViewer_Sale.Size = New System.Drawing.Size(1289, 563)
        Me.ReportViewer_Sale.TabIndex = 6
        Me.ReportViewer_Sale.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_sale_detail, Me.Btn_Report_Sale_bill, Me.Btn_Report_payment})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(256, 118)
        '
        'Btn_Report_sale_detail
        '
        Me.Btn_Report_sale_detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_sale_detail.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_sale_detail.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.Btn_Report_sale_detail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_sale_detail.Name = "Btn_Report_sale_detail"
        Me.Btn_Report_sale_detail.Size = New System.Drawing.Size(255, 38)
        Me.Btn_Report_sale_detail.Text = "1. รายละเอียดบิลเข้าบริการ"
        '
        'Btn_Report_Sale_bill
        '
        Me.Btn_Report_Sale_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Sale_bill.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Sale_bill.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.Btn_Report_Sale_bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Sale_bill.Name = "Btn_Report_Sale_bill"
        Me.Btn_Report_Sale_bill.Size = New System.Drawing.Size(255, 38)
        Me.Btn_Report_Sale_bill.Text = "2. สรุปยอดขายประจำวัน"
        '
        'Btn_Report_payment
        '
        Me.Btn_Report_payment.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_payment.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_payment.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.Btn_Report_payment.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_payment.Name = "Btn_Report_payment"
        Me.Btn_Report_payment.Size = New System.Drawing.Size(255, 38)
        Me.Btn_Report_payment.Text = "3. รับเงินผ่อนชำระประจำวัน"
        '
        'frm_Report_Credit_Sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1289, 611)
        Me.Controls.Add(Me.ReportViewer_Sale)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Report_Credit_Sale.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Report_Credit_Sale"
        Me.Text = "รายงานการขาย-บริการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label6 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents ReportViewer_Sale As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Report_sale_detail As ToolStripMenuItem
    Friend WithEvents Btn_Report_Sale_bill As ToolStripMenuItem
    Friend WithEvents Btn_Report_payment As ToolStripMenuItem
End Class
