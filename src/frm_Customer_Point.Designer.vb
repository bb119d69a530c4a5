<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Customer_Point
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Customer_Point))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_grp = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Chk_Messages = New DevExpress.XtraEditors.CheckEdit()
        Me.Group_Messages = New DevExpress.XtraEditors.GroupControl()
        Me.Comb_Cus_Messages = New System.Windows.Forms.ComboBox()
        Me.Group_ON_OFF_Line = New DevExpress.XtraEditors.GroupControl()
        Me.Chk_ON_OFF_Line = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_ON_OFF_Post_Messages = New DevExpress.XtraEditors.CheckEdit()
        Me.Chk_PointVaLue_ALL = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.Chk_PointALL = New DevExpress.XtraEditors.CheckEdit()
        Me.Group_Amount_Chang = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Detail_show = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_AdPoint = New System.Windows.Forms.TextBox()
        Me.Lbl_Unit = New DevExpress.XtraEditors.LabelControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Chk_Messages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_Messages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Messages.SuspendLayout()
        CType(Me.Group_ON_OFF_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_ON_OFF_Line.SuspendLayout()
        CType(Me.Chk_ON_OFF_Line.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_ON_OFF_Post_Messages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_PointVaLue_ALL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_PointALL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_Amount_Chang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Amount_Chang.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CheckButton4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.Comb_grp)
        Me.GroupControl1.Controls.Add(Me.txt_Search)
        Me.GroupControl1.Controls.Add(Me.CheckButton1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(395, 128)
        Me.GroupControl1.TabIndex = 54
        Me.GroupControl1.Text = "ค้นหาข้อมูล"
        '
        'CheckButton4
        '
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton4.Image = CType(resources.GetObject("CheckButton4.Image"), System.Drawing.Image)
        Me.CheckButton4.Location = New System.Drawing.Point(303, 71)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(81, 25)
        Me.CheckButton4.TabIndex = 60
        Me.CheckButton4.Text = "Delete"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(29, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl2.TabIndex = 56
        Me.LabelControl2.Text = "ค้นหา"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(5, 47)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl1.TabIndex = 55
        Me.LabelControl1.Text = "กลุ่มลูกค้า"
        '
        'Comb_grp
        '
        Me.Comb_grp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_grp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_grp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Comb_grp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_grp.ForeColor = System.Drawing.Color.Black
        Me.Comb_grp.FormattingEnabled = True
        Me.Comb_grp.Location = New System.Drawing.Point(65, 41)
        Me.Comb_grp.Name = "Comb_grp"
        Me.Comb_grp.Size = New System.Drawing.Size(232, 24)
        Me.Comb_grp.TabIndex = 54
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(65, 71)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(232, 23)
        Me.txt_Search.TabIndex = 50
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(303, 41)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(81, 26)
        Me.CheckButton1.TabIndex = 52
        Me.CheckButton1.Text = "Reset"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1210, 139)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Chk_Messages)
        Me.GroupControl2.Controls.Add(Me.Group_Messages)
        Me.GroupControl2.Controls.Add(Me.Group_ON_OFF_Line)
        Me.GroupControl2.Controls.Add(Me.Chk_ON_OFF_Post_Messages)
        Me.GroupControl2.Controls.Add(Me.Chk_PointVaLue_ALL)
        Me.GroupControl2.Controls.Add(Me.CheckButton2)
        Me.GroupControl2.Controls.Add(Me.Chk_PointALL)
        Me.GroupControl2.Controls.Add(Me.Group_Amount_Chang)
        Me.GroupControl2.Location = New System.Drawing.Point(413, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(792, 128)
        Me.GroupControl2.TabIndex = 55
        Me.GroupControl2.Text = "จัดการ จำนวนแต้ม / มูลค่าแต้ม"
        '
        'Chk_Messages
        '
        Me.Chk_Messages.Location = New System.Drawing.Point(12, 99)
        Me.Chk_Messages.Name = "Chk_Messages"
        Me.Chk_Messages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Messages.Properties.Appearance.Options.UseFont = True
        Me.Chk_Messages.Properties.Caption = "เปลี่ยน ข้อความที่ส่งทางไลน์"
        Me.Chk_Messages.Size = New System.Drawing.Size(201, 21)
        Me.Chk_Messages.TabIndex = 61
        '
        'Group_Messages
        '
        Me.Group_Messages.Controls.Add(Me.Comb_Cus_Messages)
        Me.Group_Messages.Location = New System.Drawing.Point(224, 31)
        Me.Group_Messages.Name = "Group_Messages"
        Me.Group_Messages.Size = New System.Drawing.Size(392, 72)
        Me.Group_Messages.TabIndex = 60
        Me.Group_Messages.Text = "เปลี่ยนข้อความที่ส่งทางไลน์"
        '
        'Comb_Cus_Messages
        '
        Me.Comb_Cus_Messages.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Cus_Messages.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Cus_Messages.BackColor = System.Drawing.Color.White
        Me.Comb_Cus_Messages.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Cus_Messages.ForeColor = System.Drawing.Color.Black
        Me.Comb_Cus_Messages.FormattingEnabled = True
        Me.Comb_Cus_Messages.Location = New System.Drawing.Point(5, 33)
        Me.Comb_Cus_Messages.Name = "Comb_Cus_Messages"
        Me.Comb_Cus_Messages.Size = New System.Drawing.Size(382, 24)
        Me.Comb_Cus_Messages.TabIndex = 61
        Me.Comb_Cus_Messages.Text = "-"
        '
        'Group_ON_OFF_Line
        '
        Me.Group_ON_OFF_Line.Controls.Add(Me.Chk_ON_OFF_Line)
        Me.Group_ON_OFF_Line.Location = New System.Drawing.Point(279, 31)
        Me.Group_ON_OFF_Line.Name = "Group_ON_OFF_Line"
        Me.Group_ON_OFF_Line.Size = New System.Drawing.Size(245, 70)
        Me.Group_ON_OFF_Line.TabIndex = 58
        Me.Group_ON_OFF_Line.Text = "ปิด หรือ เปิดการส่งข้อความทางไลน์"
        '
        'Chk_ON_OFF_Line
        '
        Me.Chk_ON_OFF_Line.Location = New System.Drawing.Point(35, 27)
        Me.Chk_ON_OFF_Line.Name = "Chk_ON_OFF_Line"
        Me.Chk_ON_OFF_Line.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_ON_OFF_Line.Properties.Appearance.Options.UseFont = True
        Me.Chk_ON_OFF_Line.Properties.Caption = "ปิด / เปิด การส่งข้อความ"
        Me.Chk_ON_OFF_Line.Size = New System.Drawing.Size(170, 21)
        Me.Chk_ON_OFF_Line.TabIndex = 59
        '
        'Chk_ON_OFF_Post_Messages
        '
        Me.Chk_ON_OFF_Post_Messages.Location = New System.Drawing.Point(12, 75)
        Me.Chk_ON_OFF_Post_Messages.Name = "Chk_ON_OFF_Post_Messages"
        Me.Chk_ON_OFF_Post_Messages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_ON_OFF_Post_Messages.Properties.Appearance.Options.UseFont = True
        Me.Chk_ON_OFF_Post_Messages.Properties.Caption = " ปิด / เปิด การส่งข้อความทางไลน์"
        Me.Chk_ON_OFF_Post_Messages.Size = New System.Drawing.Size(201, 21)
        Me.Chk_ON_OFF_Post_Messages.TabIndex = 58
        '
        'Chk_PointVaLue_ALL
        '
        Me.Chk_PointVaLue_ALL.Location = New System.Drawing.Point(12, 51)
        Me.Chk_PointVaLue_ALL.Name = "Chk_PointVaLue_ALL"
        Me.Chk_PointVaLue_ALL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PointVaLue_ALL.Properties.Appearance.Options.UseFont = True
        Me.Chk_PointVaLue_ALL.Properties.Caption = "เปลี่ยน มูลค่าของแต้ม "
        Me.Chk_PointVaLue_ALL.Size = New System.Drawing.Size(172, 21)
        Me.Chk_PointVaLue_ALL.TabIndex = 54
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.Image = CType(resources.GetObject("CheckButton2.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(622, 31)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(163, 72)
        Me.CheckButton2.TabIndex = 53
        Me.CheckButton2.Text = "Update Customer"
        '
        'Chk_PointALL
        '
        Me.Chk_PointALL.Location = New System.Drawing.Point(12, 26)
        Me.Chk_PointALL.Name = "Chk_PointALL"
        Me.Chk_PointALL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PointALL.Properties.Appearance.Options.UseFont = True
        Me.Chk_PointALL.Properties.Caption = "เปลี่ยน จำนวนแต้มลูกค้า"
        Me.Chk_PointALL.Size = New System.Drawing.Size(172, 21)
        Me.Chk_PointALL.TabIndex = 1
        '
        'Group_Amount_Chang
        '
        Me.Group_Amount_Chang.Controls.Add(Me.Lbl_Detail_show)
        Me.Group_Amount_Chang.Controls.Add(Me.Txt_AdPoint)
        Me.Group_Amount_Chang.Controls.Add(Me.Lbl_Unit)
        Me.Group_Amount_Chang.Location = New System.Drawing.Point(279, 31)
        Me.Group_Amount_Chang.Name = "Group_Amount_Chang"
        Me.Group_Amount_Chang.Size = New System.Drawing.Size(246, 59)
        Me.Group_Amount_Chang.TabIndex = 57
        Me.Group_Amount_Chang.Text = "กรอกข้อมูล หรือค่าที่ต้องการเปลี่ยน"
        '
        'Lbl_Detail_show
        '
        Me.Lbl_Detail_show.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Detail_show.Location = New System.Drawing.Point(5, 31)
        Me.Lbl_Detail_show.Name = "Lbl_Detail_show"
        Me.Lbl_Detail_show.Size = New System.Drawing.Size(74, 16)
        Me.Lbl_Detail_show.TabIndex = 56
        Me.Lbl_Detail_show.Text = "1 แต้ม มีค่า ="
        '
        'Txt_AdPoint
        '
        Me.Txt_AdPoint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_AdPoint.Location = New System.Drawing.Point(85, 27)
        Me.Txt_AdPoint.Name = "Txt_AdPoint"
        Me.Txt_AdPoint.Size = New System.Drawing.Size(73, 23)
        Me.Txt_AdPoint.TabIndex = 0
        Me.Txt_AdPoint.Text = "0.00"
        Me.Txt_AdPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Unit
        '
        Me.Lbl_Unit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Unit.Location = New System.Drawing.Point(164, 31)
        Me.Lbl_Unit.Name = "Lbl_Unit"
        Me.Lbl_Unit.Size = New System.Drawing.Size(12, 16)
        Me.Lbl_Unit.TabIndex = 55
        Me.Lbl_Unit.Text = "..."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 139)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.Size = New System.Drawing.Size(1210, 491)
        Me.DataGridView1.TabIndex = 3
        '
        'frm_Customer_Point
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1210, 630)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Customer_Point"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Setting"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.Chk_Messages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_Messages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Messages.ResumeLayout(False)
        CType(Me.Group_ON_OFF_Line, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_ON_OFF_Line.ResumeLayout(False)
        CType(Me.Chk_ON_OFF_Line.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ON_OFF_Post_Messages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PointVaLue_ALL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PointALL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_Amount_Chang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Amount_Chang.ResumeLayout(False)
        Me.Group_Amount_Chang.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Chk_PointALL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Txt_AdPoint As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Comb_grp As ComboBox
    Friend WithEvents Chk_PointVaLue_ALL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Lbl_Unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Detail_show As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Group_Amount_Chang As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Chk_ON_OFF_Post_Messages As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Group_ON_OFF_Line As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Chk_ON_OFF_Line As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Chk_Messages As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Group_Messages As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Comb_Cus_Messages As ComboBox
End Class
