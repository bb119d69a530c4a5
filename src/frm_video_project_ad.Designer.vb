<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_video_project_ad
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Lbl_PJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_video_id = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Alert = New DevExpress.XtraEditors.LabelControl()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Category_video = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_videoName = New System.Windows.Forms.TextBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btn_Selec_Video = New DevExpress.XtraEditors.CheckButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Lbl_Progress = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(760, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "จัดการวิดีโอโครงการ"
        '
        'Lbl_PJ_ID
        '
        Me.Lbl_PJ_ID.Location = New System.Drawing.Point(600, 30)
        Me.Lbl_PJ_ID.Name = "Lbl_PJ_ID"
        Me.Lbl_PJ_ID.Size = New System.Drawing.Size(30, 13)
        Me.Lbl_PJ_ID.TabIndex = 1
        Me.Lbl_PJ_ID.Text = "PJ_id"
        Me.Lbl_PJ_ID.Visible = False
        '
        'Lbl_video_id
        '
        Me.Lbl_video_id.Location = New System.Drawing.Point(650, 30)
        Me.Lbl_video_id.Name = "Lbl_video_id"
        Me.Lbl_video_id.Size = New System.Drawing.Size(40, 13)
        Me.Lbl_video_id.TabIndex = 2
        Me.Lbl_video_id.Text = "video_id"
        Me.Lbl_video_id.Visible = False
        '
        'Lbl_Alert
        '
        Me.Lbl_Alert.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Lbl_Alert.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Alert.Appearance.Options.UseFont = True
        Me.Lbl_Alert.Appearance.Options.UseForeColor = True
        Me.Lbl_Alert.Location = New System.Drawing.Point(10, 30)
        Me.Lbl_Alert.Name = "Lbl_Alert"
        Me.Lbl_Alert.Size = New System.Drawing.Size(28, 14)
        Me.Lbl_Alert.TabIndex = 3
        Me.Lbl_Alert.Text = "Alert"
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage1)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage2)
        Me.NavigationFrame1.Location = New System.Drawing.Point(0, 50)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2})
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Me.NavigationFrame1.Size = New System.Drawing.Size(760, 460)
        Me.NavigationFrame1.TabIndex = 4
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "NavigationPage1"
        Me.NavigationPage1.Controls.Add(Me.LabelControl11)
        Me.NavigationPage1.Controls.Add(Me.Combo_Category_video)
        Me.NavigationPage1.Controls.Add(Me.LabelControl6)
        Me.NavigationPage1.Controls.Add(Me.txt_videoName)
        Me.NavigationPage1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.NavigationPage1.Controls.Add(Me.btn_Selec_Video)
        Me.NavigationPage1.Controls.Add(Me.PictureBox1)
        Me.NavigationPage1.Controls.Add(Me.btn_Selec_Pic)
        Me.NavigationPage1.Controls.Add(Me.btn_Del_Pic)
        Me.NavigationPage1.Controls.Add(Me.Btn_Save)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(760, 460)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "หมวดหมู่วิดีโอ :"
        '
        'Combo_Category_video
        '
        Me.Combo_Category_video.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_Category_video.Location = New System.Drawing.Point(110, 8)
        Me.Combo_Category_video.Name = "Combo_Category_video"
        Me.Combo_Category_video.Size = New System.Drawing.Size(250, 26)
        Me.Combo_Category_video.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(380, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "ชื่อวิดีโอ :"
        '
        'txt_videoName
        '
        Me.txt_videoName.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_videoName.Location = New System.Drawing.Point(460, 8)
        Me.txt_videoName.Name = "txt_videoName"
        Me.txt_videoName.Size = New System.Drawing.Size(290, 26)
        Me.txt_videoName.TabIndex = 3
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(10, 45)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(480, 340)
        Me.AxWindowsMediaPlayer1.TabIndex = 4
        '
        'btn_Selec_Video
        '
        Me.btn_Selec_Video.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Selec_Video.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Video.Appearance.Options.UseFont = True
        Me.btn_Selec_Video.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Video.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Selec_Video.Location = New System.Drawing.Point(10, 392)
        Me.btn_Selec_Video.Name = "btn_Selec_Video"
        Me.btn_Selec_Video.Size = New System.Drawing.Size(150, 30)
        Me.btn_Selec_Video.TabIndex = 5
        Me.btn_Selec_Video.Text = "เลือกวิดีโอ"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(505, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(245, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(505, 232)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(120, 30)
        Me.btn_Selec_Pic.TabIndex = 7
        Me.btn_Selec_Pic.Text = "เลือกภาพปก"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_Pic.Location = New System.Drawing.Point(630, 232)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(120, 30)
        Me.btn_Del_Pic.TabIndex = 8
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Location = New System.Drawing.Point(600, 392)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(150, 30)
        Me.Btn_Save.TabIndex = 9
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "NavigationPage2"
        Me.NavigationPage2.Controls.Add(Me.ProgressBar1)
        Me.NavigationPage2.Controls.Add(Me.Lbl_Progress)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(760, 460)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(80, 200)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(600, 30)
        Me.ProgressBar1.TabIndex = 0
        '
        'Lbl_Progress
        '
        Me.Lbl_Progress.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Progress.Location = New System.Drawing.Point(80, 240)
        Me.Lbl_Progress.Name = "Lbl_Progress"
        Me.Lbl_Progress.Size = New System.Drawing.Size(600, 25)
        Me.Lbl_Progress.TabIndex = 1
        Me.Lbl_Progress.Text = "0%"
        Me.Lbl_Progress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_video_project_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 510)
        Me.Controls.Add(Me.NavigationFrame1)
        Me.Controls.Add(Me.Lbl_Alert)
        Me.Controls.Add(Me.Lbl_video_id)
        Me.Controls.Add(Me.Lbl_PJ_ID)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_video_project_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการวิดีโอโครงการ"
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.NavigationPage1.PerformLayout()
        Me.NavigationPage2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Lbl_PJ_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_video_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Alert As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavigationFrame1 As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Category_video As ComboBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_videoName As TextBox
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btn_Selec_Video As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Lbl_Progress As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
