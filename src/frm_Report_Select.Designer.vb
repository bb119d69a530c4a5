<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Report_Select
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Report_Select))
        Me.ComBo_Group_Prd = New System.Windows.Forms.ComboBox()
        Me.Lbl_Grp = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Report_show = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Report_name = New System.Windows.Forms.TextBox()
        Me.PanelControl1_GR = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2_Cus = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1_Btn = New DevExpress.XtraEditors.PanelControl()
        Me.ComBo_Cus = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1_GR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1_GR.SuspendLayout()
        CType(Me.PanelControl2_Cus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2_Cus.SuspendLayout()
        CType(Me.PanelControl1_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1_Btn.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComBo_Group_Prd
        '
        Me.ComBo_Group_Prd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComBo_Group_Prd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComBo_Group_Prd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComBo_Group_Prd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComBo_Group_Prd.ForeColor = System.Drawing.Color.Black
        Me.ComBo_Group_Prd.FormattingEnabled = True
        Me.ComBo_Group_Prd.Location = New System.Drawing.Point(68, 6)
        Me.ComBo_Group_Prd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComBo_Group_Prd.Name = "ComBo_Group_Prd"
        Me.ComBo_Group_Prd.Size = New System.Drawing.Size(461, 28)
        Me.ComBo_Group_Prd.TabIndex = 63
        Me.ComBo_Group_Prd.Text = "ทั้งหมด"
        '
        'Lbl_Grp
        '
        Me.Lbl_Grp.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Grp.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Grp.Appearance.Options.UseFont = True
        Me.Lbl_Grp.Appearance.Options.UseForeColor = True
        Me.Lbl_Grp.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_Grp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Grp.Name = "Lbl_Grp"
        Me.Lbl_Grp.Size = New System.Drawing.Size(54, 16)
        Me.Lbl_Grp.TabIndex = 62
        Me.Lbl_Grp.Text = "กลุ่มสินค้า"
        '
        'Btn_Report_show
        '
        Me.Btn_Report_show.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_show.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_show.Appearance.Options.UseFont = True
        Me.Btn_Report_show.Appearance.Options.UseForeColor = True
        Me.Btn_Report_show.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Report_show.ImageOptions.Image = CType(resources.GetObject("Btn_Report_show.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Report_show.Location = New System.Drawing.Point(178, 4)
        Me.Btn_Report_show.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Report_show.Name = "Btn_Report_show"
        Me.Btn_Report_show.Size = New System.Drawing.Size(202, 43)
        Me.Btn_Report_show.TabIndex = 64
        Me.Btn_Report_show.Text = "แสดงรายงาน"
        '
        'Txt_Report_name
        '
        Me.Txt_Report_name.BackColor = System.Drawing.Color.Gray
        Me.Txt_Report_name.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Report_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Report_name.ForeColor = System.Drawing.Color.White
        Me.Txt_Report_name.Location = New System.Drawing.Point(0, 0)
        Me.Txt_Report_name.Multiline = True
        Me.Txt_Report_name.Name = "Txt_Report_name"
        Me.Txt_Report_name.Size = New System.Drawing.Size(562, 42)
        Me.Txt_Report_name.TabIndex = 65
        Me.Txt_Report_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl1_GR
        '
        Me.PanelControl1_GR.Controls.Add(Me.ComBo_Group_Prd)
        Me.PanelControl1_GR.Controls.Add(Me.Lbl_Grp)
        Me.PanelControl1_GR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1_GR.Location = New System.Drawing.Point(0, 42)
        Me.PanelControl1_GR.Name = "PanelControl1_GR"
        Me.PanelControl1_GR.Size = New System.Drawing.Size(562, 43)
        Me.PanelControl1_GR.TabIndex = 66
        '
        'PanelControl2_Cus
        '
        Me.PanelControl2_Cus.Controls.Add(Me.ComBo_Cus)
        Me.PanelControl2_Cus.Controls.Add(Me.LabelControl1)
        Me.PanelControl2_Cus.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2_Cus.Location = New System.Drawing.Point(0, 85)
        Me.PanelControl2_Cus.Name = "PanelControl2_Cus"
        Me.PanelControl2_Cus.Size = New System.Drawing.Size(562, 53)
        Me.PanelControl2_Cus.TabIndex = 67
        '
        'PanelControl1_Btn
        '
        Me.PanelControl1_Btn.Controls.Add(Me.Btn_Report_show)
        Me.PanelControl1_Btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1_Btn.Location = New System.Drawing.Point(0, 138)
        Me.PanelControl1_Btn.Name = "PanelControl1_Btn"
        Me.PanelControl1_Btn.Size = New System.Drawing.Size(562, 53)
        Me.PanelControl1_Btn.TabIndex = 68
        '
        'ComBo_Cus
        '
        Me.ComBo_Cus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComBo_Cus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComBo_Cus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComBo_Cus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComBo_Cus.ForeColor = System.Drawing.Color.Black
        Me.ComBo_Cus.FormattingEnabled = True
        Me.ComBo_Cus.Location = New System.Drawing.Point(68, 7)
        Me.ComBo_Cus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComBo_Cus.Name = "ComBo_Cus"
        Me.ComBo_Cus.Size = New System.Drawing.Size(461, 28)
        Me.ComBo_Cus.TabIndex = 65
        Me.ComBo_Cus.Text = "ทั้งหมด"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 13)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 64
        Me.LabelControl1.Text = "ชื่อลูกค้า"
        '
        'frm_Report_Select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 197)
        Me.Controls.Add(Me.PanelControl1_Btn)
        Me.Controls.Add(Me.PanelControl2_Cus)
        Me.Controls.Add(Me.PanelControl1_GR)
        Me.Controls.Add(Me.Txt_Report_name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Report_Select.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Report_Select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "กรองข้อมูลรายงาน"
        CType(Me.PanelControl1_GR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1_GR.ResumeLayout(False)
        Me.PanelControl1_GR.PerformLayout()
        CType(Me.PanelControl2_Cus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2_Cus.ResumeLayout(False)
        Me.PanelControl2_Cus.PerformLayout()
        CType(Me.PanelControl1_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1_Btn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComBo_Group_Prd As ComboBox
    Friend WithEvents Lbl_Grp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Report_show As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Report_name As TextBox
    Friend WithEvents PanelControl1_GR As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2_Cus As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1_Btn As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ComBo_Cus As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
