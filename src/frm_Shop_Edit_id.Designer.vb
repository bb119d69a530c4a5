<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Shop_Edit_id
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Shop_Edit_id))
        Me.Txt_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_ID_New = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_ID_OLD = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Chang = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'Txt_Name
        '
        Me.Txt_Name.Enabled = False
        Me.Txt_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Name.Location = New System.Drawing.Point(137, 50)
        Me.Txt_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Name.Name = "Txt_Name"
        Me.Txt_Name.Size = New System.Drawing.Size(461, 27)
        Me.Txt_Name.TabIndex = 76
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(64, 54)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 21)
        Me.LabelControl3.TabIndex = 75
        Me.LabelControl3.Text = "ชื่อร้าน"
        '
        'txt_ID_New
        '
        Me.txt_ID_New.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ID_New.Location = New System.Drawing.Point(137, 118)
        Me.txt_ID_New.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_ID_New.Name = "txt_ID_New"
        Me.txt_ID_New.Size = New System.Drawing.Size(461, 30)
        Me.txt_ID_New.TabIndex = 73
        Me.txt_ID_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(12, 124)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(104, 21)
        Me.LabelControl1.TabIndex = 72
        Me.LabelControl1.Text = "หมายเลข..ใหม่"
        '
        'txt_ID_OLD
        '
        Me.txt_ID_OLD.Enabled = False
        Me.txt_ID_OLD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ID_OLD.Location = New System.Drawing.Point(137, 15)
        Me.txt_ID_OLD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_ID_OLD.Name = "txt_ID_OLD"
        Me.txt_ID_OLD.Size = New System.Drawing.Size(461, 27)
        Me.txt_ID_OLD.TabIndex = 71
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(14, 18)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(101, 21)
        Me.LabelControl2.TabIndex = 70
        Me.LabelControl2.Text = "หมายเลข..เดิม"
        '
        'Btn_Chang
        '
        Me.Btn_Chang.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chang.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Chang.Appearance.Options.UseFont = True
        Me.Btn_Chang.Appearance.Options.UseForeColor = True
        Me.Btn_Chang.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Chang.Image = CType(resources.GetObject("Btn_Chang.Image"), System.Drawing.Image)
        Me.Btn_Chang.Location = New System.Drawing.Point(195, 156)
        Me.Btn_Chang.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Chang.Name = "Btn_Chang"
        Me.Btn_Chang.Size = New System.Drawing.Size(296, 43)
        Me.Btn_Chang.TabIndex = 74
        Me.Btn_Chang.Text = "เปลี่ยนแปลงหมายเลข"
        '
        'frm_Shop_Edit_id
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 207)
        Me.Controls.Add(Me.Txt_Name)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Btn_Chang)
        Me.Controls.Add(Me.txt_ID_New)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txt_ID_OLD)
        Me.Controls.Add(Me.LabelControl2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Shop_Edit_id"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ไขหมายเลข"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Chang As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_ID_New As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_ID_OLD As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
