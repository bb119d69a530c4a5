<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Organization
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Refresh = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Print = New DevExpress.XtraEditors.CheckButton()
        Me.Panel_Chart = New System.Windows.Forms.Panel()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(780, 25)
        Me.Lbl_Title.TabIndex = 58
        Me.Lbl_Title.Text = "แผนผังองค์กร"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Refresh)
        Me.PanelControl1.Controls.Add(Me.Btn_Print)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(780, 45)
        Me.PanelControl1.TabIndex = 59
        '
        'Btn_Refresh
        '
        Me.Btn_Refresh.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Refresh.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Refresh.Appearance.Options.UseFont = True
        Me.Btn_Refresh.Appearance.Options.UseForeColor = True
        Me.Btn_Refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Refresh.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Refresh.Location = New System.Drawing.Point(6, 7)
        Me.Btn_Refresh.Name = "Btn_Refresh"
        Me.Btn_Refresh.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Refresh.TabIndex = 1
        Me.Btn_Refresh.Text = "รีเฟรช"
        '
        'Btn_Print
        '
        Me.Btn_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print.Appearance.Options.UseFont = True
        Me.Btn_Print.Appearance.Options.UseForeColor = True
        Me.Btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print.Location = New System.Drawing.Point(132, 7)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Print.TabIndex = 2
        Me.Btn_Print.Text = "พิมพ์แผนผัง"
        '
        'Panel_Chart
        '
        Me.Panel_Chart.AutoScroll = True
        Me.Panel_Chart.BackColor = System.Drawing.Color.White
        Me.Panel_Chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Chart.Location = New System.Drawing.Point(0, 70)
        Me.Panel_Chart.Name = "Panel_Chart"
        Me.Panel_Chart.Size = New System.Drawing.Size(780, 800)
        Me.Panel_Chart.TabIndex = 60
        '
        'frm_Organization
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 870)
        Me.Controls.Add(Me.Panel_Chart)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Organization"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แผนผังองค์กร"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Refresh As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Print As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Panel_Chart As Panel
End Class
