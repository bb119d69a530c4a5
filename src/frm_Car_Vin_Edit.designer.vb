<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Car_Vin_Edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Car_Vin_Edit))
        Me.Txt_REG = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Vin_New = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Vin_OLD = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Chang_Acount_Name = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'Txt_REG
        '
        Me.Txt_REG.Enabled = False
        Me.Txt_REG.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_REG.Location = New System.Drawing.Point(150, 41)
        Me.Txt_REG.Name = "Txt_REG"
        Me.Txt_REG.Size = New System.Drawing.Size(417, 26)
        Me.Txt_REG.TabIndex = 62
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(54, 42)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl3.TabIndex = 61
        Me.LabelControl3.Text = "เลขทะเบียน"
        '
        'txt_Vin_New
        '
        Me.txt_Vin_New.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vin_New.Location = New System.Drawing.Point(150, 88)
        Me.txt_Vin_New.Name = "txt_Vin_New"
        Me.txt_Vin_New.Size = New System.Drawing.Size(417, 26)
        Me.txt_Vin_New.TabIndex = 59
        Me.txt_Vin_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(37, 91)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl1.TabIndex = 58
        Me.LabelControl1.Text = "เลขตัวถัง..ใหม่"
        '
        'txt_Vin_OLD
        '
        Me.txt_Vin_OLD.Enabled = False
        Me.txt_Vin_OLD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vin_OLD.Location = New System.Drawing.Point(150, 13)
        Me.txt_Vin_OLD.Name = "txt_Vin_OLD"
        Me.txt_Vin_OLD.Size = New System.Drawing.Size(417, 26)
        Me.txt_Vin_OLD.TabIndex = 57
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(39, 14)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl2.TabIndex = 56
        Me.LabelControl2.Text = "เลขตัวถัง..เดิม"
        '
        'Btn_Chang_Acount_Name
        '
        Me.Btn_Chang_Acount_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chang_Acount_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Chang_Acount_Name.Appearance.Options.UseFont = True
        Me.Btn_Chang_Acount_Name.Appearance.Options.UseForeColor = True
        Me.Btn_Chang_Acount_Name.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Chang_Acount_Name.ImageOptions.Image = CType(resources.GetObject("Btn_Chang_Acount_Name.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Chang_Acount_Name.Location = New System.Drawing.Point(210, 134)
        Me.Btn_Chang_Acount_Name.Name = "Btn_Chang_Acount_Name"
        Me.Btn_Chang_Acount_Name.Size = New System.Drawing.Size(272, 45)
        Me.Btn_Chang_Acount_Name.TabIndex = 60
        Me.Btn_Chang_Acount_Name.Text = "เปลี่ยนแปลงเลขตัวถัง"
        '
        'frm_Car_Vin_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 200)
        Me.Controls.Add(Me.Txt_REG)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Btn_Chang_Acount_Name)
        Me.Controls.Add(Me.txt_Vin_New)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txt_Vin_OLD)
        Me.Controls.Add(Me.LabelControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Car_Vin_Edit.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Car_Vin_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ไขหมายเลขตัวถังรถยนต์"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_REG As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Chang_Acount_Name As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Vin_New As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Vin_OLD As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
