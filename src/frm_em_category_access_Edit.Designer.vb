<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_em_category_access_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_group_Old = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_group_New = New System.Windows.Forms.TextBox()
        Me.Btn_Save_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.lbl_category_id = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(590, 25)
        Me.Lbl_Title.TabIndex = 242
        Me.Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.txt_group_Old)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(590, 58)
        Me.GroupBox1.TabIndex = 279
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "หมวดหมู่เดิม"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(67, 27)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl2.TabIndex = 282
        Me.LabelControl2.Text = "ชื่อหมวดหมู่เดิม :"
        '
        'txt_group_Old
        '
        Me.txt_group_Old.Enabled = False
        Me.txt_group_Old.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_group_Old.Location = New System.Drawing.Point(178, 22)
        Me.txt_group_Old.Name = "txt_group_Old"
        Me.txt_group_Old.Size = New System.Drawing.Size(383, 26)
        Me.txt_group_Old.TabIndex = 280
        Me.txt_group_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.txt_group_New)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 83)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(590, 58)
        Me.GroupBox2.TabIndex = 280
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ชื่อกลู่มใหม่"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(65, 26)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl1.TabIndex = 281
        Me.LabelControl1.Text = "ชื่อหมวดหมู่ใหม่ :"
        '
        'txt_group_New
        '
        Me.txt_group_New.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_group_New.Location = New System.Drawing.Point(178, 21)
        Me.txt_group_New.Name = "txt_group_New"
        Me.txt_group_New.Size = New System.Drawing.Size(383, 26)
        Me.txt_group_New.TabIndex = 280
        Me.txt_group_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Save_Edit
        '
        Me.Btn_Save_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save_Edit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Save_Edit.Appearance.Options.UseFont = True
        Me.Btn_Save_Edit.Appearance.Options.UseForeColor = True
        Me.Btn_Save_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save_Edit.ImageOptions.Image = My.Resources.Resources.apply_16x162
        Me.Btn_Save_Edit.Location = New System.Drawing.Point(438, 148)
        Me.Btn_Save_Edit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save_Edit.Name = "Btn_Save_Edit"
        Me.Btn_Save_Edit.Size = New System.Drawing.Size(123, 34)
        Me.Btn_Save_Edit.TabIndex = 281
        Me.Btn_Save_Edit.Text = "แก้ไขข้อมูล"
        '
        'lbl_category_id
        '
        Me.lbl_category_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_category_id.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl_category_id.Appearance.Options.UseFont = True
        Me.lbl_category_id.Appearance.Options.UseForeColor = True
        Me.lbl_category_id.Location = New System.Drawing.Point(485, 2)
        Me.lbl_category_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_category_id.Name = "lbl_category_id"
        Me.lbl_category_id.Size = New System.Drawing.Size(86, 16)
        Me.lbl_category_id.TabIndex = 282
        Me.lbl_category_id.Text = "lbl_category_id"
        Me.lbl_category_id.Visible = False
        '
        'frm_em_category_access_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 194)
        Me.Controls.Add(Me.lbl_category_id)
        Me.Controls.Add(Me.Btn_Save_Edit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_em_category_access_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ไขชื่อหมวดหมู่"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_group_Old As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_group_New As TextBox
    Friend WithEvents Btn_Save_Edit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbl_category_id As DevExpress.XtraEditors.LabelControl
End Class
