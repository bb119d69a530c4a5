<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Storage_Panal_Setting_Button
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.NumericUpDown1_Btn_Width = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_Button_Color_PST6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown2_Btn_Heigth = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown3_Font_Siz = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Radio1_BoxPrdName = New System.Windows.Forms.RadioButton()
        Me.Radio1_BoxCodeName = New System.Windows.Forms.RadioButton()
        CType(Me.NumericUpDown1_Btn_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown2_Btn_Heigth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown3_Font_Siz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(477, 490)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'NumericUpDown1_Btn_Width
        '
        Me.NumericUpDown1_Btn_Width.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1_Btn_Width.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1_Btn_Width.Location = New System.Drawing.Point(140, 31)
        Me.NumericUpDown1_Btn_Width.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown1_Btn_Width.Minimum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown1_Btn_Width.Name = "NumericUpDown1_Btn_Width"
        Me.NumericUpDown1_Btn_Width.Size = New System.Drawing.Size(96, 32)
        Me.NumericUpDown1_Btn_Width.TabIndex = 4
        Me.NumericUpDown1_Btn_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1_Btn_Width.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 21)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "ความกว้าง"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Chk_Button_Color_PST6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2_Btn_Heigth)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1_Btn_Width)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(492, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 174)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ขนาดปุ่ม"
        '
        'Chk_Button_Color_PST6
        '
        Me.Chk_Button_Color_PST6.AutoSize = True
        Me.Chk_Button_Color_PST6.Location = New System.Drawing.Point(38, 131)
        Me.Chk_Button_Color_PST6.Name = "Chk_Button_Color_PST6"
        Me.Chk_Button_Color_PST6.Size = New System.Drawing.Size(215, 25)
        Me.Chk_Button_Color_PST6.TabIndex = 8
        Me.Chk_Button_Color_PST6.Text = "แสดงสีปุมช่องเก็บสินค้า"
        Me.Chk_Button_Color_PST6.UseVisualStyleBackColor = True
        '
        'NumericUpDown2_Btn_Heigth
        '
        Me.NumericUpDown2_Btn_Heigth.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_Btn_Heigth.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2_Btn_Heigth.Location = New System.Drawing.Point(140, 69)
        Me.NumericUpDown2_Btn_Heigth.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown2_Btn_Heigth.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown2_Btn_Heigth.Name = "NumericUpDown2_Btn_Heigth"
        Me.NumericUpDown2_Btn_Heigth.Size = New System.Drawing.Size(96, 32)
        Me.NumericUpDown2_Btn_Heigth.TabIndex = 6
        Me.NumericUpDown2_Btn_Heigth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2_Btn_Heigth.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 21)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ความสูง"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3_Font_Siz)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(492, 201)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(259, 85)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. ขนาดอักษร"
        '
        'NumericUpDown3_Font_Siz
        '
        Me.NumericUpDown3_Font_Siz.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3_Font_Siz.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown3_Font_Siz.Location = New System.Drawing.Point(140, 38)
        Me.NumericUpDown3_Font_Siz.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.NumericUpDown3_Font_Siz.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3_Font_Siz.Name = "NumericUpDown3_Font_Siz"
        Me.NumericUpDown3_Font_Siz.Size = New System.Drawing.Size(96, 32)
        Me.NumericUpDown3_Font_Siz.TabIndex = 6
        Me.NumericUpDown3_Font_Siz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3_Font_Siz.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 21)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "ขนาดอักษร"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(521, 427)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(181, 42)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "บันทึกการตั้งค่า"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Radio1_BoxPrdName)
        Me.GroupBox3.Controls.Add(Me.Radio1_BoxCodeName)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(492, 292)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(259, 120)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "3. ชื่อช่องเก็บ"
        '
        'Radio1_BoxPrdName
        '
        Me.Radio1_BoxPrdName.AutoSize = True
        Me.Radio1_BoxPrdName.BackColor = System.Drawing.Color.Transparent
        Me.Radio1_BoxPrdName.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio1_BoxPrdName.ForeColor = System.Drawing.Color.DeepPink
        Me.Radio1_BoxPrdName.Location = New System.Drawing.Point(38, 58)
        Me.Radio1_BoxPrdName.Name = "Radio1_BoxPrdName"
        Me.Radio1_BoxPrdName.Size = New System.Drawing.Size(172, 25)
        Me.Radio1_BoxPrdName.TabIndex = 250
        Me.Radio1_BoxPrdName.Text = "แสดงเป็นชื่อสินค้า"
        Me.Radio1_BoxPrdName.UseVisualStyleBackColor = False
        '
        'Radio1_BoxCodeName
        '
        Me.Radio1_BoxCodeName.AutoSize = True
        Me.Radio1_BoxCodeName.BackColor = System.Drawing.Color.Transparent
        Me.Radio1_BoxCodeName.Checked = True
        Me.Radio1_BoxCodeName.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio1_BoxCodeName.ForeColor = System.Drawing.Color.DeepPink
        Me.Radio1_BoxCodeName.Location = New System.Drawing.Point(38, 27)
        Me.Radio1_BoxCodeName.Name = "Radio1_BoxCodeName"
        Me.Radio1_BoxCodeName.Size = New System.Drawing.Size(136, 25)
        Me.Radio1_BoxCodeName.TabIndex = 249
        Me.Radio1_BoxCodeName.TabStop = True
        Me.Radio1_BoxCodeName.Text = "แสดงเป็นรหัส"
        Me.Radio1_BoxCodeName.UseVisualStyleBackColor = False
        '
        'frm_Storage_Panal_Setting_Button
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 490)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "frm_Storage_Panal_Setting_Button"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ปรับขนาดปุม"
        CType(Me.NumericUpDown1_Btn_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown2_Btn_Heigth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown3_Font_Siz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents NumericUpDown1_Btn_Width As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents NumericUpDown2_Btn_Heigth As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents NumericUpDown3_Font_Siz As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents Chk_Button_Color_PST6 As CheckBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Radio1_BoxPrdName As RadioButton
    Friend WithEvents Radio1_BoxCodeName As RadioButton
End Class
