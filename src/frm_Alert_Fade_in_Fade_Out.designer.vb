<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Alert_Fade_in_Fade_Out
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
        Me.Lbl_Alert = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'Lbl_Alert
        '
        Me.Lbl_Alert.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alert.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Alert.Appearance.Options.UseFont = True
        Me.Lbl_Alert.Appearance.Options.UseForeColor = True
        Me.Lbl_Alert.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.Lbl_Alert.ImageOptions.Image = My.Resources.Resources.drilldown_32x32
        Me.Lbl_Alert.Location = New System.Drawing.Point(12, 23)
        Me.Lbl_Alert.Name = "Lbl_Alert"
        Me.Lbl_Alert.Size = New System.Drawing.Size(156, 36)
        Me.Lbl_Alert.TabIndex = 0
        Me.Lbl_Alert.Text = " LabelControl1"
        '
        'frm_Alert_Fade_in_Fade_Out
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(283, 84)
        Me.Controls.Add(Me.Lbl_Alert)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "frm_Alert_Fade_in_Fade_Out"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "การแจ้งเตือน"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Alert As DevExpress.XtraEditors.LabelControl
End Class
