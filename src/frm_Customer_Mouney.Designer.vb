<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Customer_Mouney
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Customer_Mouney))
        Me.Txt_Cus_Mouney = New System.Windows.Forms.TextBox()
        Me.Txt_Cus_ID = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.Lbl_Cus_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Confirm = New DevExpress.XtraEditors.CheckButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Txt_Cus_Mouney
        '
        Me.Txt_Cus_Mouney.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Mouney.Location = New System.Drawing.Point(94, 36)
        Me.Txt_Cus_Mouney.Multiline = True
        Me.Txt_Cus_Mouney.Name = "Txt_Cus_Mouney"
        Me.Txt_Cus_Mouney.Size = New System.Drawing.Size(204, 33)
        Me.Txt_Cus_Mouney.TabIndex = 0
        Me.Txt_Cus_Mouney.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Cus_ID
        '
        Me.Txt_Cus_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_ID.Location = New System.Drawing.Point(94, 35)
        Me.Txt_Cus_ID.Name = "Txt_Cus_ID"
        Me.Txt_Cus_ID.ReadOnly = True
        Me.Txt_Cus_ID.Size = New System.Drawing.Size(204, 23)
        Me.Txt_Cus_ID.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_Mouney)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 124)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(315, 85)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "วงเงินคงเหลือในบัตร"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(4, 45)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl2.TabIndex = 46
        Me.LabelControl2.Text = "ยอดเงินคงเหลือ"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupControl2.Controls.Add(Me.Lbl_Cus_Phone)
        Me.GroupControl2.Controls.Add(Me.Txt_Cus_ID)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(315, 106)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "ข้อมูลผู้ใช้บัตร"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(26, 62)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl1.TabIndex = 45
        Me.LabelControl1.Text = "ชื่อผู้ถือบัตร"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(94, 62)
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(204, 23)
        Me.Txt_Cus_Name.TabIndex = 44
        '
        'Lbl_Cus_Phone
        '
        Me.Lbl_Cus_Phone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_Phone.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Cus_Phone.Location = New System.Drawing.Point(16, 36)
        Me.Lbl_Cus_Phone.Name = "Lbl_Cus_Phone"
        Me.Lbl_Cus_Phone.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_Cus_Phone.TabIndex = 43
        Me.Lbl_Cus_Phone.Text = "หมายเลขบัตร"
        '
        'btn_Confirm
        '
        Me.btn_Confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confirm.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Confirm.Appearance.Options.UseFont = True
        Me.btn_Confirm.Appearance.Options.UseForeColor = True
        Me.btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confirm.Image = CType(resources.GetObject("btn_Confirm.Image"), System.Drawing.Image)
        Me.btn_Confirm.Location = New System.Drawing.Point(148, 226)
        Me.btn_Confirm.Name = "btn_Confirm"
        Me.btn_Confirm.Size = New System.Drawing.Size(100, 33)
        Me.btn_Confirm.TabIndex = 40
        Me.btn_Confirm.Text = "ตกลง"
        '
        'frm_Customer_Mouney
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 274)
        Me.Controls.Add(Me.btn_Confirm)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Customer_Mouney"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ยอดวงเงินคงเหลือในบัตร"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Txt_Cus_Mouney As TextBox
    Friend WithEvents Txt_Cus_ID As TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Name As TextBox
    Friend WithEvents Lbl_Cus_Phone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Confirm As DevExpress.XtraEditors.CheckButton
End Class
