<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Home_inspection_ad_image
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Home_inspection_ad_image))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Alert = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_image_name = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox_image = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Lbl_inspection_id = New DevExpress.XtraEditors.LabelControl()
        Me.Lb_HD_ID = New DevExpress.XtraEditors.LabelControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Lbl_image_id = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox_image.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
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
        Me.Lbl_Title.TabIndex = 126
        Me.Lbl_Title.Text = "จัดการรูปภาพ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Alert)
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 459)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(598, 56)
        Me.PanelControl1.TabIndex = 128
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
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.image_32x321
        Me.Btn_Save.Location = New System.Drawing.Point(423, 7)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(153, 39)
        Me.Btn_Save.TabIndex = 285
        Me.Btn_Save.Text = "บันทึกรูปภาพ"
        Me.Btn_Save.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Lbl_image_id)
        Me.GroupControl1.Controls.Add(Me.Lbl_image_name)
        Me.GroupControl1.Controls.Add(Me.GroupBox_image)
        Me.GroupControl1.Controls.Add(Me.Panel2)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Controls.Add(Me.Panel4)
        Me.GroupControl1.Controls.Add(Me.Panel3)
        Me.GroupControl1.Controls.Add(Me.Lbl_inspection_id)
        Me.GroupControl1.Controls.Add(Me.Lb_HD_ID)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 25)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(598, 434)
        Me.GroupControl1.TabIndex = 129
        Me.GroupControl1.Text = "รูปภาพจุดตรวจ"
        '
        'Lbl_image_name
        '
        Me.Lbl_image_name.Location = New System.Drawing.Point(489, 3)
        Me.Lbl_image_name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_image_name.Name = "Lbl_image_name"
        Me.Lbl_image_name.Size = New System.Drawing.Size(74, 16)
        Me.Lbl_image_name.TabIndex = 311
        Me.Lbl_image_name.Text = "image_name"
        Me.Lbl_image_name.Visible = False
        '
        'GroupBox_image
        '
        Me.GroupBox_image.Controls.Add(Me.PictureBox1)
        Me.GroupBox_image.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_image.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_image.Location = New System.Drawing.Point(102, 33)
        Me.GroupBox_image.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox_image.Name = "GroupBox_image"
        Me.GroupBox_image.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox_image.Size = New System.Drawing.Size(374, 360)
        Me.GroupBox_image.TabIndex = 50
        Me.GroupBox_image.TabStop = False
        Me.GroupBox_image.Text = "รูปภาพที่เลือก"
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
        Me.PictureBox1.Size = New System.Drawing.Size(370, 340)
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
        Me.Panel2.Location = New System.Drawing.Point(476, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(120, 360)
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
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(13, 121)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(74, 31)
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
        Me.btn_Del_Pic.Location = New System.Drawing.Point(13, 160)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(74, 31)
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
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(13, 200)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(74, 31)
        Me.btn_Sen_Pic.TabIndex = 163
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(2, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 360)
        Me.Panel1.TabIndex = 307
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(2, 393)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(594, 39)
        Me.Panel4.TabIndex = 310
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 23)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(594, 10)
        Me.Panel3.TabIndex = 309
        '
        'Lbl_inspection_id
        '
        Me.Lbl_inspection_id.Location = New System.Drawing.Point(226, 3)
        Me.Lbl_inspection_id.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_inspection_id.Name = "Lbl_inspection_id"
        Me.Lbl_inspection_id.Size = New System.Drawing.Size(74, 16)
        Me.Lbl_inspection_id.TabIndex = 306
        Me.Lbl_inspection_id.Text = "inspection_id"
        Me.Lbl_inspection_id.Visible = False
        '
        'Lb_HD_ID
        '
        Me.Lb_HD_ID.Location = New System.Drawing.Point(113, 3)
        Me.Lb_HD_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lb_HD_ID.Name = "Lb_HD_ID"
        Me.Lb_HD_ID.Size = New System.Drawing.Size(33, 16)
        Me.Lb_HD_ID.TabIndex = 301
        Me.Lb_HD_ID.Text = "HD_id"
        Me.Lb_HD_ID.Visible = False
        '
        'Lbl_image_id
        '
        Me.Lbl_image_id.Location = New System.Drawing.Point(393, 3)
        Me.Lbl_image_id.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_image_id.Name = "Lbl_image_id"
        Me.Lbl_image_id.Size = New System.Drawing.Size(52, 16)
        Me.Lbl_image_id.TabIndex = 312
        Me.Lbl_image_id.Text = "image_id"
        Me.Lbl_image_id.Visible = False
        '
        'frm_Home_inspection_ad_image
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 515)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Home_inspection_ad_image"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการรูปภาพ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox_image.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Lbl_Alert As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox_image As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Lbl_inspection_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lb_HD_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Lbl_image_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_image_id As DevExpress.XtraEditors.LabelControl
End Class
