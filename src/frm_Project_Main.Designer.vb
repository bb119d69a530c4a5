<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Project_Main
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
        Me.components = New System.ComponentModel.Container()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Search_Project = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Search_Project = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl_Home = New DevExpress.XtraEditors.GroupControl()
        Me.RadioButton3_BottomUp = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Top_Dow = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_Left_Ligth = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open3_Edit_Status = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit_Pic = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Home_inspection = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lbl_PJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_PJ_Name = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl_Home, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_Home.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1298, 25)
        Me.Lbl_Title.TabIndex = 47
        Me.Lbl_Title.Text = "เมนูใช้งานหลัก"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(454, 648)
        Me.PanelControl1.TabIndex = 48
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 61)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(450, 585)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.Btn_Search_Project)
        Me.GroupControl1.Controls.Add(Me.Txt_Search_Project)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(450, 59)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ค้นหาโครงการ"
        '
        'Btn_Search_Project
        '
        Me.Btn_Search_Project.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Search_Project.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search_Project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_Project.Appearance.Options.UseFont = True
        Me.Btn_Search_Project.Appearance.Options.UseForeColor = True
        Me.Btn_Search_Project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search_Project.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search_Project.Location = New System.Drawing.Point(368, 27)
        Me.Btn_Search_Project.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search_Project.Name = "Btn_Search_Project"
        Me.Btn_Search_Project.Size = New System.Drawing.Size(64, 27)
        Me.Btn_Search_Project.TabIndex = 231
        Me.Btn_Search_Project.Text = "ค้นหา"
        '
        'Txt_Search_Project
        '
        Me.Txt_Search_Project.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_Project.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_Project.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_Project.Location = New System.Drawing.Point(95, 27)
        Me.Txt_Search_Project.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Search_Project.Name = "Txt_Search_Project"
        Me.Txt_Search_Project.Size = New System.Drawing.Size(267, 27)
        Me.Txt_Search_Project.TabIndex = 9
        Me.Txt_Search_Project.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 32)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "ชื่อโครงการ :"
        '
        'GroupControl_Home
        '
        Me.GroupControl_Home.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_Home.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_Home.Controls.Add(Me.RadioButton3_BottomUp)
        Me.GroupControl_Home.Controls.Add(Me.RadioButton2_Top_Dow)
        Me.GroupControl_Home.Controls.Add(Me.RadioButton1_Left_Ligth)
        Me.GroupControl_Home.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupControl_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_Home.Location = New System.Drawing.Point(460, 25)
        Me.GroupControl_Home.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl_Home.Name = "GroupControl_Home"
        Me.GroupControl_Home.Size = New System.Drawing.Size(838, 648)
        Me.GroupControl_Home.TabIndex = 51
        Me.GroupControl_Home.Text = "จุดก่อสร้างหรือตัวบ้าน"
        '
        'RadioButton3_BottomUp
        '
        Me.RadioButton3_BottomUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3_BottomUp.AutoSize = True
        Me.RadioButton3_BottomUp.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3_BottomUp.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3_BottomUp.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton3_BottomUp.Location = New System.Drawing.Point(718, 2)
        Me.RadioButton3_BottomUp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3_BottomUp.Name = "RadioButton3_BottomUp"
        Me.RadioButton3_BottomUp.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton3_BottomUp.TabIndex = 253
        Me.RadioButton3_BottomUp.Text = "เรียง(ล่าง-บน)"
        Me.RadioButton3_BottomUp.UseVisualStyleBackColor = False
        '
        'RadioButton2_Top_Dow
        '
        Me.RadioButton2_Top_Dow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2_Top_Dow.AutoSize = True
        Me.RadioButton2_Top_Dow.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_Top_Dow.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2_Top_Dow.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton2_Top_Dow.Location = New System.Drawing.Point(564, 2)
        Me.RadioButton2_Top_Dow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_Top_Dow.Name = "RadioButton2_Top_Dow"
        Me.RadioButton2_Top_Dow.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton2_Top_Dow.TabIndex = 252
        Me.RadioButton2_Top_Dow.Text = "เรียง(บน-ล่าง)"
        Me.RadioButton2_Top_Dow.UseVisualStyleBackColor = False
        '
        'RadioButton1_Left_Ligth
        '
        Me.RadioButton1_Left_Ligth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1_Left_Ligth.AutoSize = True
        Me.RadioButton1_Left_Ligth.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1_Left_Ligth.Checked = True
        Me.RadioButton1_Left_Ligth.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1_Left_Ligth.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton1_Left_Ligth.Location = New System.Drawing.Point(403, 2)
        Me.RadioButton1_Left_Ligth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Left_Ligth.Name = "RadioButton1_Left_Ligth"
        Me.RadioButton1_Left_Ligth.Size = New System.Drawing.Size(115, 21)
        Me.RadioButton1_Left_Ligth.TabIndex = 251
        Me.RadioButton1_Left_Ligth.TabStop = True
        Me.RadioButton1_Left_Ligth.Text = "เรียง(ซ้าย-ขวา)"
        Me.RadioButton1_Left_Ligth.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(834, 622)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open1, Me.Btn_Open2, Me.Btn_Open3_Edit_Status, Me.Btn_Edit_Pic, Me.btn_Home_inspection})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(328, 194)
        '
        'Btn_Open1
        '
        Me.Btn_Open1.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Open1.Image = My.Resources.Resources.buy_32x32
        Me.Btn_Open1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open1.Name = "Btn_Open1"
        Me.Btn_Open1.Size = New System.Drawing.Size(327, 38)
        Me.Btn_Open1.Text = "1. สร้างใบเบิกวัสดุ"
        '
        'Btn_Open2
        '
        Me.Btn_Open2.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Open2.Image = My.Resources.Resources.home_32x32
        Me.Btn_Open2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open2.Name = "Btn_Open2"
        Me.Btn_Open2.Size = New System.Drawing.Size(327, 38)
        Me.Btn_Open2.Text = "2. งบประมาณหรือต้นทุน"
        '
        'Btn_Open3_Edit_Status
        '
        Me.Btn_Open3_Edit_Status.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open3_Edit_Status.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open3_Edit_Status.Image = My.Resources.Resources.refresh_32x32
        Me.Btn_Open3_Edit_Status.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open3_Edit_Status.Name = "Btn_Open3_Edit_Status"
        Me.Btn_Open3_Edit_Status.Size = New System.Drawing.Size(327, 38)
        Me.Btn_Open3_Edit_Status.Text = "3. เปลี่ยนสถานะบ้าน"
        '
        'Btn_Edit_Pic
        '
        Me.Btn_Edit_Pic.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Edit_Pic.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Edit_Pic.Image = My.Resources.Resources.image_32x32
        Me.Btn_Edit_Pic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_Pic.Name = "Btn_Edit_Pic"
        Me.Btn_Edit_Pic.Size = New System.Drawing.Size(327, 38)
        Me.Btn_Edit_Pic.Text = "4. เปลี่ยนรูปภาพบ้าน"
        '
        'btn_Home_inspection
        '
        Me.btn_Home_inspection.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_Home_inspection.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_Home_inspection.Image = My.Resources.Resources.finishmerge_32x32
        Me.btn_Home_inspection.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Home_inspection.Name = "btn_Home_inspection"
        Me.btn_Home_inspection.Size = New System.Drawing.Size(327, 38)
        Me.btn_Home_inspection.Text = "5. การตรวจสอบก่อนส่งมอบบ้าน"
        '
        'Lbl_PJ_ID
        '
        Me.Lbl_PJ_ID.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_PJ_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_PJ_ID.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_PJ_ID.Appearance.Options.UseBackColor = True
        Me.Lbl_PJ_ID.Appearance.Options.UseFont = True
        Me.Lbl_PJ_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_PJ_ID.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Lbl_PJ_ID.Location = New System.Drawing.Point(149, 6)
        Me.Lbl_PJ_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_PJ_ID.Name = "Lbl_PJ_ID"
        Me.Lbl_PJ_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_PJ_ID.TabIndex = 232
        Me.Lbl_PJ_ID.Text = "-"
        '
        'Lbl_PJ_Name
        '
        Me.Lbl_PJ_Name.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_PJ_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_PJ_Name.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_PJ_Name.Appearance.Options.UseBackColor = True
        Me.Lbl_PJ_Name.Appearance.Options.UseFont = True
        Me.Lbl_PJ_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_PJ_Name.Location = New System.Drawing.Point(274, 6)
        Me.Lbl_PJ_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_PJ_Name.Name = "Lbl_PJ_Name"
        Me.Lbl_PJ_Name.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_PJ_Name.TabIndex = 233
        Me.Lbl_PJ_Name.Text = "-"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(454, 25)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 648)
        Me.SplitterControl1.TabIndex = 234
        Me.SplitterControl1.TabStop = False
        '
        'frm_Project_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 673)
        Me.Controls.Add(Me.Lbl_PJ_Name)
        Me.Controls.Add(Me.GroupControl_Home)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.Lbl_PJ_ID)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Project_Main"
        Me.Text = "เมนูหลักโฟร์แมน"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl_Home, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_Home.ResumeLayout(False)
        Me.GroupControl_Home.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Search_Project As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents GroupControl_Home As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents Btn_Search_Project As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open2 As ToolStripMenuItem
    Friend WithEvents Btn_Open1 As ToolStripMenuItem
    Friend WithEvents RadioButton3_BottomUp As RadioButton
    Friend WithEvents RadioButton2_Top_Dow As RadioButton
    Friend WithEvents RadioButton1_Left_Ligth As RadioButton
    Friend WithEvents Btn_Open3_Edit_Status As ToolStripMenuItem
    Friend WithEvents Lbl_PJ_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_PJ_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Edit_Pic As ToolStripMenuItem
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents btn_Home_inspection As ToolStripMenuItem
End Class
