<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Show_Mornitor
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
        Me.Lbl_Old_Recive_Money_Cas = New System.Windows.Forms.Label()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(500, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "รับเงินแล้ว"
        '
        'Lbl_Old_Recive_Money_Cas
        '
        Me.Lbl_Old_Recive_Money_Cas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lbl_Old_Recive_Money_Cas.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Old_Recive_Money_Cas.ForeColor = System.Drawing.Color.Green
        Me.Lbl_Old_Recive_Money_Cas.Location = New System.Drawing.Point(0, 25)
        Me.Lbl_Old_Recive_Money_Cas.Name = "Lbl_Old_Recive_Money_Cas"
        Me.Lbl_Old_Recive_Money_Cas.Size = New System.Drawing.Size(500, 125)
        Me.Lbl_Old_Recive_Money_Cas.TabIndex = 1
        Me.Lbl_Old_Recive_Money_Cas.Text = "( 0.00 )"
        Me.Lbl_Old_Recive_Money_Cas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Old_Recive_Money_Cas.Visible = False
        '
        'Frm_Show_Mornitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 150)
        Me.Controls.Add(Me.Lbl_Old_Recive_Money_Cas)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "Frm_Show_Mornitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จอแสดงผลลูกค้า"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Lbl_Old_Recive_Money_Cas As Label
End Class
