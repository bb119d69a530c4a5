<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Home_Edit_Pic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Home_Edit_Pic))
        Me.GroupBox2_pic = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Txt_H_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Status = New System.Windows.Forms.ComboBox()
        Me.GroupBox2_pic.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2_pic
        '
        Me.GroupBox2_pic.Controls.Add(Me.Label1)
        Me.GroupBox2_pic.Controls.Add(Me.PictureBox1)
        Me.GroupBox2_pic.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupBox2_pic.Controls.Add(Me.ComboBox2)
        Me.GroupBox2_pic.Controls.Add(Me.btn_Del_Pic)
        Me.GroupBox2_pic.Controls.Add(Me.ComboBox1)
        Me.GroupBox2_pic.Controls.Add(Me.ComboBox3)
        Me.GroupBox2_pic.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupBox2_pic.Location = New System.Drawing.Point(12, 82)
        Me.GroupBox2_pic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2_pic.Name = "GroupBox2_pic"
        Me.GroupBox2_pic.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2_pic.Size = New System.Drawing.Size(522, 196)
        Me.GroupBox2_pic.TabIndex = 49
        Me.GroupBox2_pic.TabStop = False
        Me.GroupBox2_pic.Text = "รูปภาพบ้าน"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(401, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 16)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "x"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(166, 22)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 162)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 164
        Me.PictureBox1.TabStop = False
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.importimage_16x16
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(23, 144)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(83, 30)
        Me.btn_Sen_Pic.TabIndex = 160
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"50", "100", "150", "200", "250"})
        Me.ComboBox2.Location = New System.Drawing.Point(421, 81)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox2.TabIndex = 163
        Me.ComboBox2.Text = "100"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.clear_16x161
        Me.btn_Del_Pic.Location = New System.Drawing.Point(23, 91)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(83, 30)
        Me.btn_Del_Pic.TabIndex = 159
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"50", "100", "150", "200", "250"})
        Me.ComboBox1.Location = New System.Drawing.Point(421, 49)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox1.TabIndex = 162
        Me.ComboBox1.Text = "100"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(421, 113)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox3.TabIndex = 161
        Me.ComboBox3.Text = "JPEG"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.image_16x16
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(23, 43)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(83, 30)
        Me.btn_Selec_Pic.TabIndex = 158
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.apply_32x32
        Me.btn_Save.Location = New System.Drawing.Point(178, 284)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(194, 44)
        Me.btn_Save.TabIndex = 184
        Me.btn_Save.Text = "แก้ไขข้อมูล"
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'Txt_H_ID
        '
        Me.Txt_H_ID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_H_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_H_ID.Location = New System.Drawing.Point(94, 8)
        Me.Txt_H_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_H_ID.Name = "Txt_H_ID"
        Me.Txt_H_ID.ReadOnly = True
        Me.Txt_H_ID.Size = New System.Drawing.Size(195, 26)
        Me.Txt_H_ID.TabIndex = 253
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 13)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl1.TabIndex = 252
        Me.LabelControl1.Text = "รหัสตัวบ้าน :"
        '
        'Txt_H_Name
        '
        Me.Txt_H_Name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_H_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_H_Name.Location = New System.Drawing.Point(354, 8)
        Me.Txt_H_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_H_Name.Name = "Txt_H_Name"
        Me.Txt_H_Name.ReadOnly = True
        Me.Txt_H_Name.Size = New System.Drawing.Size(180, 26)
        Me.Txt_H_Name.TabIndex = 255
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(295, 13)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(53, 18)
        Me.LabelControl2.TabIndex = 254
        Me.LabelControl2.Text = "ชื่อบ้าน :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(37, 44)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(51, 18)
        Me.LabelControl12.TabIndex = 257
        Me.LabelControl12.Text = "สถานะ :"
        '
        'Txt_H_Status
        '
        Me.Txt_H_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_H_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_H_Status.BackColor = System.Drawing.Color.White
        Me.Txt_H_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_H_Status.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_H_Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_H_Status.FormattingEnabled = True
        Me.Txt_H_Status.Location = New System.Drawing.Point(94, 42)
        Me.Txt_H_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_H_Status.Name = "Txt_H_Status"
        Me.Txt_H_Status.Size = New System.Drawing.Size(440, 27)
        Me.Txt_H_Status.TabIndex = 256
        '
        'frm_Home_Edit_Pic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 341)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.Txt_H_Status)
        Me.Controls.Add(Me.Txt_H_Name)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Txt_H_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.GroupBox2_pic)
        Me.Name = "frm_Home_Edit_Pic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ใขรูปภาพ"
        Me.GroupBox2_pic.ResumeLayout(False)
        Me.GroupBox2_pic.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox2_pic As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Txt_H_ID As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_H_Name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_H_Status As ComboBox
End Class
