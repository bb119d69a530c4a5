<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Edit_Book_ID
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Edit_Book_ID))
        Me.Txt_Book_ID_Old = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_Book_ID_New = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'Txt_Book_ID_Old
        '
        Me.Txt_Book_ID_Old.Enabled = False
        Me.Txt_Book_ID_Old.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID_Old.Location = New System.Drawing.Point(182, 15)
        Me.Txt_Book_ID_Old.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_ID_Old.Name = "Txt_Book_ID_Old"
        Me.Txt_Book_ID_Old.Size = New System.Drawing.Size(322, 27)
        Me.Txt_Book_ID_Old.TabIndex = 96
        Me.Txt_Book_ID_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 21)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "หมายเลขสมุดบัญชีเดิม"
        '
        'Txt_Book_ID_New
        '
        Me.Txt_Book_ID_New.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID_New.Location = New System.Drawing.Point(182, 50)
        Me.Txt_Book_ID_New.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_ID_New.Name = "Txt_Book_ID_New"
        Me.Txt_Book_ID_New.Size = New System.Drawing.Size(322, 27)
        Me.Txt_Book_ID_New.TabIndex = 98
        Me.Txt_Book_ID_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(7, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 21)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "หมายเลขสมุดบัญชีใหม่"
        '
        'btn_Edit
        '
        Me.btn_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Edit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Edit.Appearance.Options.UseFont = True
        Me.btn_Edit.Appearance.Options.UseForeColor = True
        Me.btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"), System.Drawing.Image)
        Me.btn_Edit.Location = New System.Drawing.Point(226, 86)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(103, 36)
        Me.btn_Edit.TabIndex = 101
        Me.btn_Edit.Text = "แก้ไขข้อมูล"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(360, 86)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(94, 36)
        Me.CheckButton1.TabIndex = 102
        Me.CheckButton1.Text = "ออก"
        '
        'frm_Edit_Book_ID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 148)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.btn_Edit)
        Me.Controls.Add(Me.Txt_Book_ID_Old)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_Book_ID_New)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Edit_Book_ID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ไขหมายเลขสมุดบัญชี"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_Book_ID_Old As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Txt_Book_ID_New As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btn_Edit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
End Class
