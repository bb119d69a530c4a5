<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Report_Car_Hist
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
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource3 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource4 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Report_Car_Hist))
        Me.Report_Car_Hist1 = New Report_Car_Hist()
        Me.Report_Car_Hist_identify1 = New Report_Car_Hist_identify()
        Me.ReportViewer_Car_Hist = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        CType(Me.Report_Car_Hist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Car_Hist_identify1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Report_Car_Hist1
        '
        Me.Report_Car_Hist1.Name = "Report_Car_Hist"
        '
        'Report_Car_Hist_identify1
        '
        Me.Report_Car_Hist_identify1.Name = "Report_Car_Hist_identify"
        '
        'ReportViewer_Car_Hist
        '
        Me.ReportViewer_Car_Hist.AccessibilityKeyMap = Nothing
        Me.ReportViewer_Car_Hist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_Car_Hist.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer_Car_Hist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReportViewer_Car_Hist.Name = "ReportViewer_Car_Hist"
        Me.ReportViewer_Car_Hist.Size = New System.Drawing.Size(898, 623)
        Me.ReportViewer_Car_Hist.TabIndex = 3
        Me.ReportViewer_Car_Hist.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'ReportBook1
        '
        Me.ReportBook1.Reports.Add(Me.Report_Car_Hist1)
        Me.ReportBook1.Reports.Add(Me.Report_Car_Hist_identify1)
        instanceReportSource1.ReportDocument = Me.Report_Car_Hist1
        instanceReportSource2.ReportDocument = Me.Report_Car_Hist_identify1
        instanceReportSource3.ReportDocument = Me.Report_Car_Hist1
        instanceReportSource4.ReportDocument = Me.Report_Car_Hist_identify1
        Me.ReportBook1.ReportSources.Add(instanceReportSource1)
        Me.ReportBook1.ReportSources.Add(instanceReportSource2)
        Me.ReportBook1.ReportSources.Add(instanceReportSource3)
        Me.ReportBook1.ReportSources.Add(instanceReportSource4)
        '
        'frm_Report_Car_Hist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 623)
        Me.Controls.Add(Me.ReportViewer_Car_Hist)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Report_Car_Hist.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Report_Car_Hist"
        Me.Text = "รายงานประวัติรถยนต์"
        CType(Me.Report_Car_Hist1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Car_Hist_identify1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer_Car_Hist As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents Report_Car_Hist1 As Report_Car_Hist
    Friend WithEvents Report_Car_Hist_identify1 As Report_Car_Hist_identify
End Class
