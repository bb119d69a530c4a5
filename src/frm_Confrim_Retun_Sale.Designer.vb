<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Confrim_Retun_Sale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Confrim_Retun_Sale))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Status = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_SA_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_CUS_Name = New System.Windows.Forms.TextBox()
        Me.txt_CUS_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_password_confirm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Btn_Exit = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Retrun = New DevExpress.XtraEditors.CheckButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_SA_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_CUS_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Txt_Status)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txt_SA_ID)
        Me.GroupControl1.Controls.Add(Me.txt_CUS_Name)
        Me.GroupControl1.Controls.Add(Me.txt_CUS_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(23, 18)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(468, 217)
        Me.GroupControl1.TabIndex = 48
        Me.GroupControl1.Text = "ข้อมูลหมายเลขเอกสารที่ต้องการเปลี่ยนสถานะ"
        '
        'Txt_Status
        '
        Me.Txt_Status.Enabled = False
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status.Location = New System.Drawing.Point(122, 172)
        Me.Txt_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(311, 27)
        Me.Txt_Status.TabIndex = 48
        Me.Txt_Status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(17, 176)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(97, 21)
        Me.LabelControl5.TabIndex = 47
        Me.LabelControl5.Text = "สถานะเอกสาร"
        '
        'txt_SA_ID
        '
        Me.txt_SA_ID.Enabled = False
        Me.txt_SA_ID.Location = New System.Drawing.Point(122, 68)
        Me.txt_SA_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_SA_ID.Name = "txt_SA_ID"
        Me.txt_SA_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_SA_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_SA_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_SA_ID.Size = New System.Drawing.Size(311, 30)
        Me.txt_SA_ID.TabIndex = 46
        Me.txt_SA_ID.ToolTip = "สร้างหมายเลขใบรับสินค้า"
        '
        'txt_CUS_Name
        '
        Me.txt_CUS_Name.Enabled = False
        Me.txt_CUS_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CUS_Name.Location = New System.Drawing.Point(122, 137)
        Me.txt_CUS_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_CUS_Name.Name = "txt_CUS_Name"
        Me.txt_CUS_Name.Size = New System.Drawing.Size(311, 27)
        Me.txt_CUS_Name.TabIndex = 45
        '
        'txt_CUS_ID
        '
        Me.txt_CUS_ID.Enabled = False
        Me.txt_CUS_ID.Location = New System.Drawing.Point(122, 102)
        Me.txt_CUS_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_CUS_ID.Name = "txt_CUS_ID"
        Me.txt_CUS_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CUS_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_CUS_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_CUS_ID.Size = New System.Drawing.Size(311, 26)
        Me.txt_CUS_ID.TabIndex = 39
        Me.txt_CUS_ID.ToolTip = "เลือกข้อมูลผู้จำหน่าย"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(52, 140)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 21)
        Me.LabelControl4.TabIndex = 44
        Me.LabelControl4.Text = "ชื่อลูกค้า"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(122, 30)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(311, 27)
        Me.DateTimePicker1.TabIndex = 40
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 21)
        Me.LabelControl3.TabIndex = 43
        Me.LabelControl3.Text = "หมายเลขลูกค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(48, 36)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 21)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "วันที่สร้าง"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(25, 71)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 21)
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "เลขที่เอกสาร"
        '
        'txt_password_confirm
        '
        Me.txt_password_confirm.BackColor = System.Drawing.Color.White
        Me.txt_password_confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password_confirm.Location = New System.Drawing.Point(146, 278)
        Me.txt_password_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_password_confirm.Multiline = False
        Me.txt_password_confirm.Name = "txt_password_confirm"
        Me.txt_password_confirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password_confirm.Size = New System.Drawing.Size(311, 30)
        Me.txt_password_confirm.TabIndex = 46
        Me.txt_password_confirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(198, 255)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(213, 21)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "กรุณา กรอกรหัสผ่านของคุณ !"
        '
        'Btn_Exit
        '
        Me.Btn_Exit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Exit.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Exit.Appearance.Options.UseFont = True
        Me.Btn_Exit.Appearance.Options.UseForeColor = True
        Me.Btn_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit.Image = CType(resources.GetObject("Btn_Exit.Image"), System.Drawing.Image)
        Me.Btn_Exit.Location = New System.Drawing.Point(146, 337)
        Me.Btn_Exit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(140, 39)
        Me.Btn_Exit.TabIndex = 50
        Me.Btn_Exit.Text = "Exit"
        '
        'Btn_Retrun
        '
        Me.Btn_Retrun.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Retrun.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_Retrun.Appearance.Options.UseFont = True
        Me.Btn_Retrun.Appearance.Options.UseForeColor = True
        Me.Btn_Retrun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Retrun.Image = CType(resources.GetObject("Btn_Retrun.Image"), System.Drawing.Image)
        Me.Btn_Retrun.Location = New System.Drawing.Point(302, 337)
        Me.Btn_Retrun.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Retrun.Name = "Btn_Retrun"
        Me.Btn_Retrun.Size = New System.Drawing.Size(154, 39)
        Me.Btn_Retrun.TabIndex = 49
        Me.Btn_Retrun.Text = "Return"
        '
        'frm_Confrim_Retun_Sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 395)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txt_password_confirm)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.Btn_Retrun)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Confrim_Retun_Sale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ยืนยันการ Return สถานะเอกสาร"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_SA_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_CUS_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Status As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_SA_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_CUS_Name As TextBox
    Friend WithEvents txt_CUS_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_password_confirm As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Btn_Exit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Retrun As DevExpress.XtraEditors.CheckButton
End Class
