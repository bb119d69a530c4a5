<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_New_Sale_Confirm_Adcredit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Sale_Confirm_Adcredit))
        Me.txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Mouney_Credit = New System.Windows.Forms.TextBox()
        Me.btn_Ad_Save = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Mouney_Credit_Pay = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Cus_Name
        '
        Me.txt_Cus_Name.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Name.Location = New System.Drawing.Point(139, 49)
        Me.txt_Cus_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Name.Name = "txt_Cus_Name"
        Me.txt_Cus_Name.ReadOnly = True
        Me.txt_Cus_Name.Size = New System.Drawing.Size(286, 27)
        Me.txt_Cus_Name.TabIndex = 41
        '
        'txt_Cus_ID
        '
        Me.txt_Cus_ID.Location = New System.Drawing.Point(139, 15)
        Me.txt_Cus_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Cus_ID.Size = New System.Drawing.Size(217, 26)
        Me.txt_Cus_ID.TabIndex = 37
        Me.txt_Cus_ID.ToolTip = "เลือกข้อมูลลูกค้า"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(68, 53)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 21)
        Me.LabelControl4.TabIndex = 40
        Me.LabelControl4.Text = "ชื่อลูกค้า"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(4, 18)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(131, 21)
        Me.LabelControl3.TabIndex = 39
        Me.LabelControl3.Text = "รหัสลูกค้า/บัตรผู้ใช้"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(363, 15)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(63, 28)
        Me.CheckButton1.TabIndex = 38
        Me.CheckButton1.Text = "Reset"
        '
        'txt_Mouney_Credit
        '
        Me.txt_Mouney_Credit.BackColor = System.Drawing.Color.White
        Me.txt_Mouney_Credit.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Mouney_Credit.ForeColor = System.Drawing.Color.Black
        Me.txt_Mouney_Credit.Location = New System.Drawing.Point(139, 85)
        Me.txt_Mouney_Credit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Mouney_Credit.Multiline = True
        Me.txt_Mouney_Credit.Name = "txt_Mouney_Credit"
        Me.txt_Mouney_Credit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Mouney_Credit.Size = New System.Drawing.Size(286, 50)
        Me.txt_Mouney_Credit.TabIndex = 111
        Me.txt_Mouney_Credit.Text = "0.00"
        Me.txt_Mouney_Credit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Ad_Save
        '
        Me.btn_Ad_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ad_Save.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Ad_Save.Appearance.Options.UseFont = True
        Me.btn_Ad_Save.Appearance.Options.UseForeColor = True
        Me.btn_Ad_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Ad_Save.Image = CType(resources.GetObject("btn_Ad_Save.Image"), System.Drawing.Image)
        Me.btn_Ad_Save.Location = New System.Drawing.Point(122, 142)
        Me.btn_Ad_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Ad_Save.Name = "btn_Ad_Save"
        Me.btn_Ad_Save.Size = New System.Drawing.Size(287, 41)
        Me.btn_Ad_Save.TabIndex = 112
        Me.btn_Ad_Save.Text = "ยืนยัน นำวงเงินในบัตรไปใช้"
        '
        'txt_Mouney_Credit_Pay
        '
        Me.txt_Mouney_Credit_Pay.BackColor = System.Drawing.Color.White
        Me.txt_Mouney_Credit_Pay.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Mouney_Credit_Pay.ForeColor = System.Drawing.Color.Black
        Me.txt_Mouney_Credit_Pay.Location = New System.Drawing.Point(122, 73)
        Me.txt_Mouney_Credit_Pay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Mouney_Credit_Pay.Multiline = True
        Me.txt_Mouney_Credit_Pay.Name = "txt_Mouney_Credit_Pay"
        Me.txt_Mouney_Credit_Pay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Mouney_Credit_Pay.Size = New System.Drawing.Size(286, 50)
        Me.txt_Mouney_Credit_Pay.TabIndex = 113
        Me.txt_Mouney_Credit_Pay.Text = "0.00"
        Me.txt_Mouney_Credit_Pay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(25, 101)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(108, 23)
        Me.LabelControl1.TabIndex = 114
        Me.LabelControl1.Text = "วงเงินคงเหลือ"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txt_Mouney_Credit_Pay)
        Me.GroupControl1.Controls.Add(Me.btn_Ad_Save)
        Me.GroupControl1.Location = New System.Drawing.Point(16, 164)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(450, 208)
        Me.GroupControl1.TabIndex = 115
        Me.GroupControl1.Text = "กรอก ยอดเงินที่นำไปใช้งาน"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Location = New System.Drawing.Point(176, 43)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(178, 23)
        Me.LabelControl2.TabIndex = 115
        Me.LabelControl2.Text = "ใส่ยอดที่ต้องการใช้งาน"
        '
        'frm_New_Sale_Confirm_Adcredit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 389)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txt_Mouney_Credit)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.txt_Cus_Name)
        Me.Controls.Add(Me.txt_Cus_ID)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Sale_Confirm_Adcredit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ค้นหาหมายเลขบัตร"
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Cus_Name As TextBox
    Friend WithEvents txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Mouney_Credit As TextBox
    Friend WithEvents btn_Ad_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Mouney_Credit_Pay As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
