<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_image_project_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_image_project_ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox_image = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt_imageName = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Combo_Category_image = New System.Windows.Forms.ComboBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_image_id = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_PJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Alert = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox_image.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(598, 25)
        Me.Lbl_Title.TabIndex = 125
        Me.Lbl_Title.Text = "จัดการรูปภาพโครงการ"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupBox_image)
        Me.GroupControl1.Controls.Add(Me.Panel2)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Controls.Add(Me.Panel4)
        Me.GroupControl1.Controls.Add(Me.Panel3)
        Me.GroupControl1.Controls.Add(Me.Lbl_image_id)
        Me.GroupControl1.Controls.Add(Me.Lbl_PJ_ID)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 25)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(598, 492)
        Me.GroupControl1.TabIndex = 126
        Me.GroupControl1.Text = "รูปภาพโครงการ"
        '
        'GroupBox_image
        '
        Me.GroupBox_image.Controls.Add(Me.PictureBox1)
        Me.GroupBox_image.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_image.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_image.Location = New System.Drawing.Point(102, 69)
        Me.GroupBox_image.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox_image.Name = "GroupBox_image"
        Me.GroupBox_image.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox_image.Size = New System.Drawing.Size(374, 382)
        Me.GroupBox_image.TabIndex = 50
        Me.GroupBox_image.TabStop = False
        Me.GroupBox_image.Text = "รูปภาพโครงการ"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(2, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(370, 362)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 164
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btn_Selec_Pic)
        Me.Panel2.Controls.Add(Me.btn_Del_Pic)
        Me.Panel2.Controls.Add(Me.btn_Sen_Pic)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(476, 69)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(120, 382)
        Me.Panel2.TabIndex = 308
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Selec_Pic.ImageOptions.Image = My.Resources.Resources.image_16x16
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(13, 143)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(94, 31)
        Me.btn_Selec_Pic.TabIndex = 161
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_Pic.ImageOptions.Image = My.Resources.Resources.clear_16x161
        Me.btn_Del_Pic.Location = New System.Drawing.Point(13, 182)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(94, 31)
        Me.btn_Del_Pic.TabIndex = 162
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Sen_Pic.ImageOptions.Image = My.Resources.Resources.importimage_16x16
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(13, 222)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(94, 31)
        Me.btn_Sen_Pic.TabIndex = 163
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(2, 69)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 382)
        Me.Panel1.TabIndex = 307
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txt_imageName)
        Me.Panel4.Controls.Add(Me.LabelControl6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(2, 451)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(594, 39)
        Me.Panel4.TabIndex = 310
        '
        'txt_imageName
        '
        Me.txt_imageName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_imageName.BackColor = System.Drawing.Color.White
        Me.txt_imageName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_imageName.Location = New System.Drawing.Point(102, 5)
        Me.txt_imageName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_imageName.Name = "txt_imageName"
        Me.txt_imageName.Size = New System.Drawing.Size(372, 26)
        Me.txt_imageName.TabIndex = 303
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(36, 10)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl6.TabIndex = 302
        Me.LabelControl6.Text = "ชื่อรูปภาพ :"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Combo_Category_image)
        Me.Panel3.Controls.Add(Me.LabelControl11)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 23)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(594, 46)
        Me.Panel3.TabIndex = 309
        '
        'Combo_Category_image
        '
        Me.Combo_Category_image.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Category_image.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Category_image.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Category_image.BackColor = System.Drawing.Color.White
        Me.Combo_Category_image.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Category_image.ForeColor = System.Drawing.Color.Black
        Me.Combo_Category_image.FormattingEnabled = True
        Me.Combo_Category_image.Location = New System.Drawing.Point(102, 14)
        Me.Combo_Category_image.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Category_image.Name = "Combo_Category_image"
        Me.Combo_Category_image.Size = New System.Drawing.Size(372, 26)
        Me.Combo_Category_image.TabIndex = 304
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(20, 20)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl11.TabIndex = 305
        Me.LabelControl11.Text = "หมวดหมู่ภาพ :"
        '
        'Lbl_image_id
        '
        Me.Lbl_image_id.Location = New System.Drawing.Point(494, 3)
        Me.Lbl_image_id.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_image_id.Name = "Lbl_image_id"
        Me.Lbl_image_id.Size = New System.Drawing.Size(52, 16)
        Me.Lbl_image_id.TabIndex = 306
        Me.Lbl_image_id.Text = "image_id"
        Me.Lbl_image_id.Visible = False
        '
        'Lbl_PJ_ID
        '
        Me.Lbl_PJ_ID.Location = New System.Drawing.Point(445, 1)
        Me.Lbl_PJ_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_PJ_ID.Name = "Lbl_PJ_ID"
        Me.Lbl_PJ_ID.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_PJ_ID.TabIndex = 301
        Me.Lbl_PJ_ID.Text = "PJ_id"
        Me.Lbl_PJ_ID.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Alert)
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 517)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(598, 56)
        Me.PanelControl1.TabIndex = 127
        '
        'Lbl_Alert
        '
        Me.Lbl_Alert.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alert.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_Alert.Appearance.Options.UseFont = True
        Me.Lbl_Alert.Appearance.Options.UseForeColor = True
        Me.Lbl_Alert.Location = New System.Drawing.Point(11, 20)
        Me.Lbl_Alert.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_Alert.Name = "Lbl_Alert"
        Me.Lbl_Alert.Size = New System.Drawing.Size(26, 14)
        Me.Lbl_Alert.TabIndex = 303
        Me.Lbl_Alert.Text = "Alert"
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.saveas_32x32
        Me.Btn_Save.Location = New System.Drawing.Point(423, 7)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(153, 39)
        Me.Btn_Save.TabIndex = 285
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'frm_image_project_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 573)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_image_project_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการรูปภาพโครงการ"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox_image.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox_image As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_PJ_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_imageName As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Category_image As ComboBox
    Friend WithEvents Lbl_image_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Lbl_Alert As DevExpress.XtraEditors.LabelControl
End Class
