<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Confrim_Retun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Confrim_Retun))
        Me.txt_password_confirm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Status = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Recive_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_DL_Name = New System.Windows.Forms.TextBox()
        Me.txt_DL_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Return = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_Recive_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_password_confirm
        '
        Me.txt_password_confirm.BackColor = System.Drawing.Color.White
        Me.txt_password_confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password_confirm.Location = New System.Drawing.Point(151, 276)
        Me.txt_password_confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_password_confirm.Multiline = False
        Me.txt_password_confirm.Name = "txt_password_confirm"
        Me.txt_password_confirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password_confirm.Size = New System.Drawing.Size(311, 30)
        Me.txt_password_confirm.TabIndex = 20
        Me.txt_password_confirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(189, 251)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(213, 21)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "กรุณา กรอกรหัสผ่านของคุณ !"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Txt_Status)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txt_Recive_ID)
        Me.GroupControl1.Controls.Add(Me.txt_DL_Name)
        Me.GroupControl1.Controls.Add(Me.txt_DL_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 15)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(468, 217)
        Me.GroupControl1.TabIndex = 22
        Me.GroupControl1.Text = "ข้อมูลหมายเลขเอกสารที่ต้องการเปลี่ยนสถานะ"
        '
        'Txt_Status
        '
        Me.Txt_Status.Enabled = False
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status.Location = New System.Drawing.Point(137, 172)
        Me.Txt_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(311, 27)
        Me.Txt_Status.TabIndex = 48
        Me.Txt_Status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(9, 176)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(121, 21)
        Me.LabelControl5.TabIndex = 47
        Me.LabelControl5.Text = "สถานะใบรับสินค้า"
        '
        'txt_Recive_ID
        '
        Me.txt_Recive_ID.Enabled = False
        Me.txt_Recive_ID.Location = New System.Drawing.Point(137, 68)
        Me.txt_Recive_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Recive_ID.Name = "txt_Recive_ID"
        Me.txt_Recive_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Recive_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Recive_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Recive_ID.Size = New System.Drawing.Size(311, 30)
        Me.txt_Recive_ID.TabIndex = 46
        Me.txt_Recive_ID.ToolTip = "สร้างหมายเลขใบรับสินค้า"
        '
        'txt_DL_Name
        '
        Me.txt_DL_Name.Enabled = False
        Me.txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_Name.Location = New System.Drawing.Point(137, 137)
        Me.txt_DL_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_Name.Name = "txt_DL_Name"
        Me.txt_DL_Name.Size = New System.Drawing.Size(311, 27)
        Me.txt_DL_Name.TabIndex = 45
        '
        'txt_DL_ID
        '
        Me.txt_DL_ID.Enabled = False
        Me.txt_DL_ID.Location = New System.Drawing.Point(137, 102)
        Me.txt_DL_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_DL_ID.Name = "txt_DL_ID"
        Me.txt_DL_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DL_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_DL_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_DL_ID.Size = New System.Drawing.Size(311, 26)
        Me.txt_DL_ID.TabIndex = 39
        Me.txt_DL_ID.ToolTip = "เลือกข้อมูลผู้จำหน่าย"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(37, 142)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 21)
        Me.LabelControl4.TabIndex = 44
        Me.LabelControl4.Text = "ชื่อผู้จำหน่าย"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(137, 30)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(311, 27)
        Me.DateTimePicker1.TabIndex = 40
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(22, 106)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(105, 21)
        Me.LabelControl3.TabIndex = 43
        Me.LabelControl3.Text = "เลขที่ผู้จำหน่าย"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(38, 34)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 21)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "วันที่รับสินค้า"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(17, 71)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(113, 21)
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "เลขที่ใบรับสินค้า"
        '
        'Btn_Return
        '
        Me.Btn_Return.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Return.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_Return.Appearance.Options.UseFont = True
        Me.Btn_Return.Appearance.Options.UseForeColor = True
        Me.Btn_Return.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Return.Image = CType(resources.GetObject("Btn_Return.Image"), System.Drawing.Image)
        Me.Btn_Return.Location = New System.Drawing.Point(308, 334)
        Me.Btn_Return.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Return.Name = "Btn_Return"
        Me.Btn_Return.Size = New System.Drawing.Size(154, 39)
        Me.Btn_Return.TabIndex = 44
        Me.Btn_Return.Text = "Return "
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(151, 334)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(140, 39)
        Me.CheckButton1.TabIndex = 45
        Me.CheckButton1.Text = "Exit"
        '
        'frm_Confrim_Retun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 395)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.Btn_Return)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txt_password_confirm)
        Me.Controls.Add(Me.Label19)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Confrim_Retun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ยืนยันการ Return สถานะใบรับสินค้า"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_Recive_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DL_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_password_confirm As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Status As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Recive_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_DL_Name As System.Windows.Forms.TextBox
    Friend WithEvents txt_DL_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Return As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
End Class
