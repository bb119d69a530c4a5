<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Print_Preview1_jumnum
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview1_jumnum))
        Me.ReportViewer_PrintPreview = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.SuspendLayout()
        '
        'ReportViewer_PrintPreview
        '
        Me.ReportViewer_PrintPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_PrintPreview.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer_PrintPreview.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ReportViewer_PrintPreview.Name = "ReportViewer_PrintPreview"
        Me.ReportViewer_PrintPreview.Size = New System.Drawing.Size(1326, 750)
        Me.ReportViewer_PrintPreview.TabIndex = 5
        Me.ReportViewer_PrintPreview.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'Print_Preview1_jumnum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1326, 750)
        Me.Controls.Add(Me.ReportViewer_PrintPreview)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Print_Preview1_jumnum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Preview"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer_PrintPreview As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
End Class
