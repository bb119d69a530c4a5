<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Repot_Print_Preview
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.ReportViewer_PrintPreview = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'ReportViewer_PrintPreview
        '
        Me.ReportViewer_PrintPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_PrintPreview.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer_PrintPreview.Margin = New System.Windows.Forms.Padding(5)
        Me.ReportViewer_PrintPreview.Name = "ReportViewer_PrintPreview"
        Me.ReportViewer_PrintPreview.Size = New System.Drawing.Size(1295, 811)
        Me.ReportViewer_PrintPreview.TabIndex = 4
        Me.ReportViewer_PrintPreview.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'frm_Repot_Print_Preview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1295, 811)
        Me.Controls.Add(Me.ReportViewer_PrintPreview)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm_Repot_Print_Preview"
        Me.Text = "Repot Print Preview"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents ReportViewer_PrintPreview As Telerik.ReportViewer.WinForms.ReportViewer
End Class
