<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Menu_Service_Claim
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
        Me.Lbl_PJ_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_PJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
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
        Me.Btn_Create_infrom = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelControl1.SuspendLayout
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl1.SuspendLayout
        CType(Me.GroupControl_Home, System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl_Home.SuspendLayout
        Me.ContextMenuStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1314, 25)
        Me.Lbl_Title.TabIndex = 48
        Me.Lbl_Title.Text = "บริการ-ใบแจ้งซ่อม"
        '
        'Lbl_PJ_Name
        '
        Me.Lbl_PJ_Name.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Lbl_PJ_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Lbl_PJ_Name.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_PJ_Name.Appearance.Options.UseBackColor = true
        Me.Lbl_PJ_Name.Appearance.Options.UseFont = true
        Me.Lbl_PJ_Name.Appearance.Options.UseForeColor = true
        Me.Lbl_PJ_Name.Location = New System.Drawing.Point(302, 6)
        Me.Lbl_PJ_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_PJ_Name.Name = "Lbl_PJ_Name"
        Me.Lbl_PJ_Name.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_PJ_Name.TabIndex = 235
        Me.Lbl_PJ_Name.Text = "-"
        '
        'Lbl_PJ_ID
        '
        Me.Lbl_PJ_ID.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Lbl_PJ_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Lbl_PJ_ID.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_PJ_ID.Appearance.Options.UseBackColor = true
        Me.Lbl_PJ_ID.Appearance.Options.UseFont = true
        Me.Lbl_PJ_ID.Appearance.Options.UseForeColor = true
        Me.Lbl_PJ_ID.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Lbl_PJ_ID.Location = New System.Drawing.Point(172, 6)
        Me.Lbl_PJ_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_PJ_ID.Name = "Lbl_PJ_ID"
        Me.Lbl_PJ_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_PJ_ID.TabIndex = 234
        Me.Lbl_PJ_ID.Text = "-"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(454, 25)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 647)
        Me.SplitterControl1.TabIndex = 236
        Me.SplitterControl1.TabStop = false
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(454, 647)
        Me.PanelControl1.TabIndex = 237
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = true
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 61)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(450, 584)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = true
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
        Me.Btn_Search_Project.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Btn_Search_Project.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Btn_Search_Project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_Project.Appearance.Options.UseFont = true
        Me.Btn_Search_Project.Appearance.Options.UseForeColor = true
        Me.Btn_Search_Project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search_Project.ImageOptions.Image = My.Resources.refresh_16x16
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
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_Project.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Txt_Search_Project.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Txt_Search_Project.Location = New System.Drawing.Point(95, 27)
        Me.Txt_Search_Project.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Search_Project.Name = "Txt_Search_Project"
        Me.Txt_Search_Project.Size = New System.Drawing.Size(267, 27)
        Me.Txt_Search_Project.TabIndex = 9
        Me.Txt_Search_Project.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = true
        Me.LabelControl1.Appearance.Options.UseForeColor = true
        Me.LabelControl1.Location = New System.Drawing.Point(18, 32)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "ชื่อโครงการ :"
        '
        'GroupControl_Home
        '
        Me.GroupControl_Home.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupControl_Home.AppearanceCaption.Options.UseFont = true
        Me.GroupControl_Home.Controls.Add(Me.RadioButton3_BottomUp)
        Me.GroupControl_Home.Controls.Add(Me.RadioButton2_Top_Dow)
        Me.GroupControl_Home.Controls.Add(Me.RadioButton1_Left_Ligth)
        Me.GroupControl_Home.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupControl_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_Home.Location = New System.Drawing.Point(460, 25)
        Me.GroupControl_Home.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl_Home.Name = "GroupControl_Home"
        Me.GroupControl_Home.Size = New System.Drawing.Size(854, 647)
        Me.GroupControl_Home.TabIndex = 238
        Me.GroupControl_Home.Text = "จุดก่อสร้างหรือตัวบ้าน"
        '
        'RadioButton3_BottomUp
        '
        Me.RadioButton3_BottomUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RadioButton3_BottomUp.AutoSize = true
        Me.RadioButton3_BottomUp.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3_BottomUp.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton3_BottomUp.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton3_BottomUp.Location = New System.Drawing.Point(734, 2)
        Me.RadioButton3_BottomUp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3_BottomUp.Name = "RadioButton3_BottomUp"
        Me.RadioButton3_BottomUp.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton3_BottomUp.TabIndex = 253
        Me.RadioButton3_BottomUp.Text = "เรียง(ล่าง-บน)"
        Me.RadioButton3_BottomUp.UseVisualStyleBackColor = false
        '
        'RadioButton2_Top_Dow
        '
        Me.RadioButton2_Top_Dow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RadioButton2_Top_Dow.AutoSize = true
        Me.RadioButton2_Top_Dow.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_Top_Dow.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton2_Top_Dow.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton2_Top_Dow.Location = New System.Drawing.Point(580, 2)
        Me.RadioButton2_Top_Dow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_Top_Dow.Name = "RadioButton2_Top_Dow"
        Me.RadioButton2_Top_Dow.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton2_Top_Dow.TabIndex = 252
        Me.RadioButton2_Top_Dow.Text = "เรียง(บน-ล่าง)"
        Me.RadioButton2_Top_Dow.UseVisualStyleBackColor = false
        '
        'RadioButton1_Left_Ligth
        '
        Me.RadioButton1_Left_Ligth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RadioButton1_Left_Ligth.AutoSize = true
        Me.RadioButton1_Left_Ligth.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1_Left_Ligth.Checked = true
        Me.RadioButton1_Left_Ligth.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton1_Left_Ligth.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton1_Left_Ligth.Location = New System.Drawing.Point(419, 2)
        Me.RadioButton1_Left_Ligth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Left_Ligth.Name = "RadioButton1_Left_Ligth"
        Me.RadioButton1_Left_Ligth.Size = New System.Drawing.Size(115, 21)
        Me.RadioButton1_Left_Ligth.TabIndex = 251
        Me.RadioButton1_Left_Ligth.TabStop = true
        Me.RadioButton1_Left_Ligth.Text = "เรียง(ซ้าย-ขวา)"
        Me.RadioButton1_Left_Ligth.UseVisualStyleBackColor = false
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = true
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(850, 621)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Create_infrom})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(231, 64)
        '
        'Btn_Create_infrom
        '
        Me.Btn_Create_infrom.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Create_infrom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Btn_Create_infrom.Image = My.Resources.ide_32x32
        Me.Btn_Create_infrom.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Create_infrom.Name = "Btn_Create_infrom"
        Me.Btn_Create_infrom.Size = New System.Drawing.Size(230, 38)
        Me.Btn_Create_infrom.Text = "1. สร้างใบแจ้งซ่อม"
        '
        'frm_Menu_Service_Claim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1314, 672)
        Me.Controls.Add(Me.GroupControl_Home)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_PJ_Name)
        Me.Controls.Add(Me.Lbl_PJ_ID)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Menu_Service_Claim"
        Me.Text = "บริการ-ใบแจ้งซ่อม"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl1.ResumeLayout(false)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl1.ResumeLayout(false)
        Me.GroupControl1.PerformLayout
        CType(Me.GroupControl_Home, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl_Home.ResumeLayout(false)
        Me.GroupControl_Home.PerformLayout
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Lbl_PJ_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_PJ_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Search_Project As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Search_Project As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl_Home As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioButton3_BottomUp As RadioButton
    Friend WithEvents RadioButton2_Top_Dow As RadioButton
    Friend WithEvents RadioButton1_Left_Ligth As RadioButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Create_infrom As ToolStripMenuItem
End Class
