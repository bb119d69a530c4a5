<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Report_Recive_Prd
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
        Dim InstanceReportSource12 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource13 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource8 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource9 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource10 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource11 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource6 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource7 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Me.Report_Recive_Prd1 = New ElvoVio._0._0.Report_Recive_Prd()
        Me.Report_Recive_Prd_SN1 = New ElvoVio._0._0.Report_Recive_Prd_SN()
        Me.ReportViewer_Recive = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_DL_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        CType(Me.Report_Recive_Prd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Recive_Prd_SN1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Report_Recive_Prd1
        '
        Me.Report_Recive_Prd1.Name = "Report_Recive_Prd"
        '
        'Report_Recive_Prd_SN1
        '
        Me.Report_Recive_Prd_SN1.Name = "Report_Recive_Prd_SN"
        '
        'ReportViewer_Recive
        '
        Me.ReportViewer_Recive.AccessibilityKeyMap = Nothing
        Me.ReportViewer_Recive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_Recive.Location = New System.Drawing.Point(0, 55)
        Me.ReportViewer_Recive.Margin = New System.Windows.Forms.Padding(5)
        Me.ReportViewer_Recive.Name = "ReportViewer_Recive"
        Me.ReportViewer_Recive.Size = New System.Drawing.Size(1212, 562)
        Me.ReportViewer_Recive.TabIndex = 3
        Me.ReportViewer_Recive.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txt_DL_Name)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.Combo1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1212, 55)
        Me.PanelControl1.TabIndex = 4
        '
        'txt_DL_Name
        '
        Me.txt_DL_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txt_DL_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txt_DL_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_DL_Name.ForeColor = System.Drawing.Color.Black
        Me.txt_DL_Name.FormattingEnabled = True
        Me.txt_DL_Name.Location = New System.Drawing.Point(753, 15)
        Me.txt_DL_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Name.Name = "txt_DL_Name"
        Me.txt_DL_Name.Size = New System.Drawing.Size(287, 26)
        Me.txt_DL_Name.TabIndex = 61
        Me.txt_DL_Name.Text = "ทั้งหมด"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(684, 21)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl1.TabIndex = 60
        Me.LabelControl1.Text = "ผู้จำหน่าย"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(439, 21)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl13.TabIndex = 54
        Me.LabelControl13.Text = "เรียกดู"
        '
        'Combo1
        '
        Me.Combo1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo1.ForeColor = System.Drawing.Color.Black
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(485, 16)
        Me.Combo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(185, 26)
        Me.Combo1.TabIndex = 53
        Me.Combo1.Text = "แสดงรายวัน"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(221, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "ถึงวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(268, 16)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(157, 22)
        Me.DateTimePicker2.TabIndex = 51
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(56, 15)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(159, 22)
        Me.DateTimePicker1.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "วันที่"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = My.Resources.Resources.printpreview_32x32
        Me.CheckButton1.Location = New System.Drawing.Point(1056, 6)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(130, 42)
        Me.CheckButton1.TabIndex = 0
        Me.CheckButton1.Text = "แสดงรายงาน"
        '
        'ReportBook1
        '
        Me.ReportBook1.Reports.Add(Me.Report_Recive_Prd1)
        Me.ReportBook1.Reports.Add(Me.Report_Recive_Prd_SN1)
        InstanceReportSource12.ReportDocument = Me.Report_Recive_Prd1
        InstanceReportSource13.ReportDocument = Me.Report_Recive_Prd_SN1
        InstanceReportSource8.ReportDocument = Me.Report_Recive_Prd1
        InstanceReportSource9.ReportDocument = Me.Report_Recive_Prd_SN1
        InstanceReportSource10.ReportDocument = Me.Report_Recive_Prd1
        InstanceReportSource11.ReportDocument = Me.Report_Recive_Prd_SN1
        InstanceReportSource6.ReportDocument = Me.Report_Recive_Prd1
        InstanceReportSource7.ReportDocument = Me.Report_Recive_Prd_SN1
        Me.ReportBook1.ReportSources.Add(InstanceReportSource12)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource13)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource8)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource9)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource10)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource11)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource6)
        Me.ReportBook1.ReportSources.Add(InstanceReportSource7)
        '
        'frm_Report_Recive_Prd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1212, 617)
        Me.Controls.Add(Me.ReportViewer_Recive)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Report_Recive_Prd"
        Me.Text = "รายงานการรับสินค้า"
        CType(Me.Report_Recive_Prd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Recive_Prd_SN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer_Recive As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo1 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents Report_Recive_Prd1 As Report_Recive_Prd
    Friend WithEvents Report_Recive_Prd_SN1 As Report_Recive_Prd_SN
    Friend WithEvents txt_DL_Name As ComboBox
End Class
