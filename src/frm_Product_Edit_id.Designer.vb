<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Product_Edit_id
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Edit_id))
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_New_id = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Old_id = New System.Windows.Forms.TextBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(25, 19)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl4.TabIndex = 196
        Me.LabelControl4.Text = "เลข-รหัสเดิม :"
        '
        'Txt_New_id
        '
        Me.Txt_New_id.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_New_id.Location = New System.Drawing.Point(107, 53)
        Me.Txt_New_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_New_id.Name = "Txt_New_id"
        Me.Txt_New_id.Size = New System.Drawing.Size(292, 27)
        Me.Txt_New_id.TabIndex = 197
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(23, 59)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl1.TabIndex = 198
        Me.LabelControl1.Text = "เลข-รหัสใหม่ :"
        '
        'Txt_Old_id
        '
        Me.Txt_Old_id.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Txt_Old_id.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Old_id.Location = New System.Drawing.Point(107, 13)
        Me.Txt_Old_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Old_id.Name = "Txt_Old_id"
        Me.Txt_Old_id.ReadOnly = True
        Me.Txt_Old_id.Size = New System.Drawing.Size(292, 27)
        Me.Txt_Old_id.TabIndex = 199
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(162, 88)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(141, 40)
        Me.btn_Save.TabIndex = 217
        Me.btn_Save.Text = "แก้ไขข้อมูล"
        '
        'frm_Product_Edit_id
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 159)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Txt_Old_id)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Txt_New_id)
        Me.Name = "frm_Product_Edit_id"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ใขรหัสบาร์โค้ด"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_New_id As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Old_id As System.Windows.Forms.TextBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
End Class
