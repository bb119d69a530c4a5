<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_Edit_Prd_ID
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
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Edit_Prd_ID))
        Me.Txt_Prd_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Chang_prd_ID = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_CreateID = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Prd_ID_New = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_ID_OLD = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.Enabled = False
        Me.Txt_Prd_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Name.Location = New System.Drawing.Point(126, 41)
        Me.Txt_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.Size = New System.Drawing.Size(486, 23)
        Me.Txt_Prd_Name.TabIndex = 62
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(74, 44)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl3.TabIndex = 61
        Me.LabelControl3.Text = "ชื่อสินค้า"
        '
        'Btn_Chang_prd_ID
        '
        Me.Btn_Chang_prd_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chang_prd_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Chang_prd_ID.Appearance.Options.UseFont = True
        Me.Btn_Chang_prd_ID.Appearance.Options.UseForeColor = True
        Me.Btn_Chang_prd_ID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Chang_prd_ID.ImageOptions.Image = CType(Resources.GetObject("Btn_Chang_prd_ID.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Chang_prd_ID.Location = New System.Drawing.Point(287, 106)
        Me.Btn_Chang_prd_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Chang_prd_ID.Name = "Btn_Chang_prd_ID"
        Me.Btn_Chang_prd_ID.Size = New System.Drawing.Size(211, 43)
        Me.Btn_Chang_prd_ID.TabIndex = 60
        Me.Btn_Chang_prd_ID.Text = "เปลี่ยนแปลงเลขสินค้า"
        '
        'Btn_CreateID
        '
        Me.Btn_CreateID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CreateID.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_CreateID.Appearance.Options.UseFont = True
        Me.Btn_CreateID.Appearance.Options.UseForeColor = True
        Me.Btn_CreateID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_CreateID.Location = New System.Drawing.Point(126, 70)
        Me.Btn_CreateID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_CreateID.Name = "Btn_CreateID"
        Me.Btn_CreateID.Size = New System.Drawing.Size(84, 27)
        Me.Btn_CreateID.TabIndex = 63
        Me.Btn_CreateID.Text = "สร้างรหัสใหม่"
        '
        'txt_Prd_ID_New
        '
        Me.txt_Prd_ID_New.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_ID_New.Location = New System.Drawing.Point(216, 72)
        Me.txt_Prd_ID_New.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_ID_New.Name = "txt_Prd_ID_New"
        Me.txt_Prd_ID_New.Size = New System.Drawing.Size(396, 26)
        Me.txt_Prd_ID_New.TabIndex = 59
        Me.txt_Prd_ID_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 76)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl1.TabIndex = 58
        Me.LabelControl1.Text = "หมายเลขสินค้า..ใหม่"
        '
        'txt_Prd_ID_OLD
        '
        Me.txt_Prd_ID_OLD.Enabled = False
        Me.txt_Prd_ID_OLD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_ID_OLD.Location = New System.Drawing.Point(126, 10)
        Me.txt_Prd_ID_OLD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_ID_OLD.Name = "txt_Prd_ID_OLD"
        Me.txt_Prd_ID_OLD.Size = New System.Drawing.Size(486, 23)
        Me.txt_Prd_ID_OLD.TabIndex = 57
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 13)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl2.TabIndex = 56
        Me.LabelControl2.Text = "หมายเลขสินค้า..เดิม"
        '
        'frm_Product_Edit_Prd_ID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 169)
        Me.Controls.Add(Me.Btn_CreateID)
        Me.Controls.Add(Me.Txt_Prd_Name)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Btn_Chang_prd_ID)
        Me.Controls.Add(Me.txt_Prd_ID_New)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txt_Prd_ID_OLD)
        Me.Controls.Add(Me.LabelControl2)
        Me.IconOptions.Icon = CType(Resources.GetObject("frm_Product_Edit_Prd_ID.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Product_Edit_Prd_ID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปลี่ยนแปลงแก้ไขหมายเลขสินค้า"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_Prd_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Chang_prd_ID As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_CreateID As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Prd_ID_New As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_ID_OLD As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
