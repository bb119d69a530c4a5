<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_image_link_ad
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_PJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.txt_linkName = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_linkDetail = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Category_Link = New System.Windows.Forms.ComboBox()
        Me.Lbl_link_id = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(660, 25)
        Me.Lbl_Title.TabIndex = 126
        Me.Lbl_Title.Text = "จัดการลิงค์โครงการ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 327)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(660, 56)
        Me.PanelControl1.TabIndex = 128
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
        Me.Btn_Save.Location = New System.Drawing.Point(485, 7)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(153, 39)
        Me.Btn_Save.TabIndex = 285
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Lbl_PJ_ID)
        Me.GroupControl1.Controls.Add(Me.txt_linkName)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_linkDetail)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Combo_Category_Link)
        Me.GroupControl1.Controls.Add(Me.Lbl_link_id)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 25)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(660, 302)
        Me.GroupControl1.TabIndex = 129
        Me.GroupControl1.Text = "ลิงค์โครงการ"
        '
        'Lbl_PJ_ID
        '
        Me.Lbl_PJ_ID.Location = New System.Drawing.Point(515, 3)
        Me.Lbl_PJ_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_PJ_ID.Name = "Lbl_PJ_ID"
        Me.Lbl_PJ_ID.Size = New System.Drawing.Size(29, 16)
        Me.Lbl_PJ_ID.TabIndex = 319
        Me.Lbl_PJ_ID.Text = "PJ_id"
        Me.Lbl_PJ_ID.Visible = False
        '
        'txt_linkName
        '
        Me.txt_linkName.BackColor = System.Drawing.Color.White
        Me.txt_linkName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_linkName.Location = New System.Drawing.Point(119, 254)
        Me.txt_linkName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_linkName.Name = "txt_linkName"
        Me.txt_linkName.Size = New System.Drawing.Size(525, 26)
        Me.txt_linkName.TabIndex = 318
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(9, 259)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl1.TabIndex = 317
        Me.LabelControl1.Text = "ลิงค์ url สำหรับกด :"
        '
        'txt_linkDetail
        '
        Me.txt_linkDetail.BackColor = System.Drawing.Color.White
        Me.txt_linkDetail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_linkDetail.Location = New System.Drawing.Point(119, 69)
        Me.txt_linkDetail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_linkDetail.Multiline = True
        Me.txt_linkDetail.Name = "txt_linkDetail"
        Me.txt_linkDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_linkDetail.Size = New System.Drawing.Size(525, 179)
        Me.txt_linkDetail.TabIndex = 316
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(22, 74)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl6.TabIndex = 315
        Me.LabelControl6.Text = "รายละเอียดลิงค์ :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(38, 41)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl3.TabIndex = 314
        Me.LabelControl3.Text = "หมวดหมู่ลิงค์ :"
        '
        'Combo_Category_Link
        '
        Me.Combo_Category_Link.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Category_Link.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Category_Link.BackColor = System.Drawing.Color.White
        Me.Combo_Category_Link.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_Category_Link.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Category_Link.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Category_Link.FormattingEnabled = True
        Me.Combo_Category_Link.Location = New System.Drawing.Point(119, 36)
        Me.Combo_Category_Link.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_Category_Link.Name = "Combo_Category_Link"
        Me.Combo_Category_Link.Size = New System.Drawing.Size(525, 26)
        Me.Combo_Category_Link.TabIndex = 313
        '
        'Lbl_link_id
        '
        Me.Lbl_link_id.Location = New System.Drawing.Point(602, 3)
        Me.Lbl_link_id.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_link_id.Name = "Lbl_link_id"
        Me.Lbl_link_id.Size = New System.Drawing.Size(36, 16)
        Me.Lbl_link_id.TabIndex = 302
        Me.Lbl_link_id.Text = "link_id"
        Me.Lbl_link_id.Visible = False
        '
        'frm_image_link_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 383)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_image_link_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการลิงค์โครงการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_link_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Category_Link As ComboBox
    Friend WithEvents txt_linkName As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_linkDetail As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_PJ_ID As DevExpress.XtraEditors.LabelControl
End Class
