<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_picture_show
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_Bil_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_id = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_IMEI_Serieal = New System.Windows.Forms.TextBox()
        Me.Txt_Unlong = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Type = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Bran = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Stock = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Name_Model = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_Remark = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(643, 180)
        Me.PanelControl1.TabIndex = 18
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 180)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(643, 394)
        Me.PanelControl2.TabIndex = 19
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(639, 390)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ภาพสินค้า"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_Remark)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_Name_Model)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_Stock)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_Bran)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_Type)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_id)
        Me.GroupBox2.Controls.Add(Me.Txt_Prd_IMEI_Serieal)
        Me.GroupBox2.Controls.Add(Me.Txt_Unlong)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.LabelControl23)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.LabelControl13)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.txt_Bil_ID)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(639, 175)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ข้อมูลทั่วไป"
        '
        'txt_Bil_ID
        '
        Me.txt_Bil_ID.BackColor = System.Drawing.Color.White
        Me.txt_Bil_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Bil_ID.Location = New System.Drawing.Point(110, 16)
        Me.txt_Bil_ID.Name = "txt_Bil_ID"
        Me.txt_Bil_ID.ReadOnly = True
        Me.txt_Bil_ID.Size = New System.Drawing.Size(180, 26)
        Me.txt_Bil_ID.TabIndex = 171
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(51, 22)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl11.TabIndex = 170
        Me.LabelControl11.Text = "เลขที่บิล :"
        '
        'Txt_Prd_id
        '
        Me.Txt_Prd_id.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_id.Location = New System.Drawing.Point(110, 106)
        Me.Txt_Prd_id.Name = "Txt_Prd_id"
        Me.Txt_Prd_id.ReadOnly = True
        Me.Txt_Prd_id.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Prd_id.TabIndex = 239
        Me.Txt_Prd_id.Text = "-"
        '
        'Txt_Prd_IMEI_Serieal
        '
        Me.Txt_Prd_IMEI_Serieal.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_IMEI_Serieal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_IMEI_Serieal.Location = New System.Drawing.Point(447, 75)
        Me.Txt_Prd_IMEI_Serieal.Name = "Txt_Prd_IMEI_Serieal"
        Me.Txt_Prd_IMEI_Serieal.ReadOnly = True
        Me.Txt_Prd_IMEI_Serieal.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Prd_IMEI_Serieal.TabIndex = 238
        Me.Txt_Prd_IMEI_Serieal.Text = "-"
        '
        'Txt_Unlong
        '
        Me.Txt_Unlong.BackColor = System.Drawing.Color.White
        Me.Txt_Unlong.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Unlong.Location = New System.Drawing.Point(447, 104)
        Me.Txt_Unlong.Name = "Txt_Unlong"
        Me.Txt_Unlong.ReadOnly = True
        Me.Txt_Unlong.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Unlong.TabIndex = 237
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(348, 111)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl1.TabIndex = 236
        Me.LabelControl1.Text = "ปลดล็อกหน้าจอ :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(44, 112)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl7.TabIndex = 221
        Me.LabelControl7.Text = "รหัสสินค้า :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(313, 81)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl8.TabIndex = 222
        Me.LabelControl8.Text = "IMEI / Serial Number :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(10, 143)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl23.TabIndex = 233
        Me.LabelControl23.Text = "ตำหนิ/หมายเหตุ :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(382, 51)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl9.TabIndex = 223
        Me.LabelControl9.Text = "ชื่อ-สินค้า :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(37, 82)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl12.TabIndex = 227
        Me.LabelControl12.Text = "ยี่ห้อ-สินค้า :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(374, 21)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl13.TabIndex = 229
        Me.LabelControl13.Text = "สถาที่เก็บ   :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(20, 52)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl10.TabIndex = 225
        Me.LabelControl10.Text = "ประเภท-สินค้า :"
        '
        'Txt_Prd_Type
        '
        Me.Txt_Prd_Type.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Type.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Type.Location = New System.Drawing.Point(110, 46)
        Me.Txt_Prd_Type.Name = "Txt_Prd_Type"
        Me.Txt_Prd_Type.ReadOnly = True
        Me.Txt_Prd_Type.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Prd_Type.TabIndex = 240
        Me.Txt_Prd_Type.Text = "-"
        '
        'Txt_Prd_Bran
        '
        Me.Txt_Prd_Bran.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Bran.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Bran.Location = New System.Drawing.Point(110, 76)
        Me.Txt_Prd_Bran.Name = "Txt_Prd_Bran"
        Me.Txt_Prd_Bran.ReadOnly = True
        Me.Txt_Prd_Bran.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Prd_Bran.TabIndex = 241
        Me.Txt_Prd_Bran.Text = "-"
        '
        'Txt_Prd_Stock
        '
        Me.Txt_Prd_Stock.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Stock.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Stock.Location = New System.Drawing.Point(447, 17)
        Me.Txt_Prd_Stock.Name = "Txt_Prd_Stock"
        Me.Txt_Prd_Stock.ReadOnly = True
        Me.Txt_Prd_Stock.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Prd_Stock.TabIndex = 242
        Me.Txt_Prd_Stock.Text = "-"
        '
        'Txt_Prd_Name_Model
        '
        Me.Txt_Prd_Name_Model.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Name_Model.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Name_Model.Location = New System.Drawing.Point(447, 46)
        Me.Txt_Prd_Name_Model.Name = "Txt_Prd_Name_Model"
        Me.Txt_Prd_Name_Model.ReadOnly = True
        Me.Txt_Prd_Name_Model.Size = New System.Drawing.Size(180, 26)
        Me.Txt_Prd_Name_Model.TabIndex = 243
        Me.Txt_Prd_Name_Model.Text = "-"
        '
        'Txt_Prd_Remark
        '
        Me.Txt_Prd_Remark.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Remark.Location = New System.Drawing.Point(110, 138)
        Me.Txt_Prd_Remark.Name = "Txt_Prd_Remark"
        Me.Txt_Prd_Remark.ReadOnly = True
        Me.Txt_Prd_Remark.Size = New System.Drawing.Size(517, 26)
        Me.Txt_Prd_Remark.TabIndex = 244
        Me.Txt_Prd_Remark.Text = "-"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(633, 368)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'frm_picture_show
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 574)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frm_picture_show"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ภาพสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txt_Bil_ID As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_id As TextBox
    Friend WithEvents Txt_Prd_IMEI_Serieal As TextBox
    Friend WithEvents Txt_Unlong As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Remark As TextBox
    Friend WithEvents Txt_Prd_Name_Model As TextBox
    Friend WithEvents Txt_Prd_Stock As TextBox
    Friend WithEvents Txt_Prd_Bran As TextBox
    Friend WithEvents Txt_Prd_Type As TextBox
End Class
