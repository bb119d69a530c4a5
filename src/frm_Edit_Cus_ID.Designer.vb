<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Edit_Cus_ID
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Edit_Cus_ID))
        Me.txt_Cus_ID_OLD = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_ID_New = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Chang_Acount_Name = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'txt_Cus_ID_OLD
        '
        Me.txt_Cus_ID_OLD.Enabled = False
        Me.txt_Cus_ID_OLD.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID_OLD.Location = New System.Drawing.Point(115, 10)
        Me.txt_Cus_ID_OLD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_ID_OLD.Name = "txt_Cus_ID_OLD"
        Me.txt_Cus_ID_OLD.ReadOnly = True
        Me.txt_Cus_ID_OLD.Size = New System.Drawing.Size(319, 29)
        Me.txt_Cus_ID_OLD.TabIndex = 59
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(12, 13)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 21)
        Me.LabelControl2.TabIndex = 58
        Me.LabelControl2.Text = "หมายเลขเดิม"
        '
        'txt_Cus_ID_New
        '
        Me.txt_Cus_ID_New.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID_New.Location = New System.Drawing.Point(115, 91)
        Me.txt_Cus_ID_New.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_ID_New.Name = "txt_Cus_ID_New"
        Me.txt_Cus_ID_New.Size = New System.Drawing.Size(319, 29)
        Me.txt_Cus_ID_New.TabIndex = 60
        Me.txt_Cus_ID_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(12, 96)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl1.TabIndex = 61
        Me.LabelControl1.Text = "หมายเลขใหม่"
        '
        'Btn_Chang_Acount_Name
        '
        Me.Btn_Chang_Acount_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chang_Acount_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Chang_Acount_Name.Appearance.Options.UseFont = True
        Me.Btn_Chang_Acount_Name.Appearance.Options.UseForeColor = True
        Me.Btn_Chang_Acount_Name.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Chang_Acount_Name.Image = CType(resources.GetObject("Btn_Chang_Acount_Name.Image"), System.Drawing.Image)
        Me.Btn_Chang_Acount_Name.Location = New System.Drawing.Point(115, 142)
        Me.Btn_Chang_Acount_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Chang_Acount_Name.Name = "Btn_Chang_Acount_Name"
        Me.Btn_Chang_Acount_Name.Size = New System.Drawing.Size(319, 43)
        Me.Btn_Chang_Acount_Name.TabIndex = 62
        Me.Btn_Chang_Acount_Name.Text = "เปลี่ยนแปลงหมายเลข"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.Enabled = False
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(115, 47)
        Me.Txt_Cus_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(319, 29)
        Me.Txt_Cus_Name.TabIndex = 63
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(82, 52)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(21, 21)
        Me.LabelControl3.TabIndex = 64
        Me.LabelControl3.Text = "ชื่อ"
        '
        'frm_Edit_Cus_ID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 198)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Txt_Cus_Name)
        Me.Controls.Add(Me.Btn_Chang_Acount_Name)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txt_Cus_ID_New)
        Me.Controls.Add(Me.txt_Cus_ID_OLD)
        Me.Controls.Add(Me.LabelControl2)
        Me.Name = "frm_Edit_Cus_ID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปลี่ยนแปลงหมายเลข"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Cus_ID_OLD As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_ID_New As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Chang_Acount_Name As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Cus_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
