<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Grp_Prd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Grp_Prd))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Grp_Prd_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_Grp_Prd_Reamark = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Grp_Prd_Name = New System.Windows.Forms.TextBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Edit_Save = New DevExpress.XtraEditors.CheckButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_Grp_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(427, 252)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txt_Grp_Prd_ID)
        Me.GroupControl1.Controls.Add(Me.txt_Grp_Prd_Reamark)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Grp_Prd_Name)
        Me.GroupControl1.Controls.Add(Me.btn_Save)
        Me.GroupControl1.Controls.Add(Me.btn_Edit_Save)
        Me.GroupControl1.Location = New System.Drawing.Point(15, 15)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(395, 223)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "เพิ่ม แก้ไขกลุ่มสินค้า"
        '
        'txt_Grp_Prd_ID
        '
        Me.txt_Grp_Prd_ID.Location = New System.Drawing.Point(113, 34)
        Me.txt_Grp_Prd_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Grp_Prd_ID.Name = "txt_Grp_Prd_ID"
        Me.txt_Grp_Prd_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Grp_Prd_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Grp_Prd_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Grp_Prd_ID.Size = New System.Drawing.Size(236, 24)
        Me.txt_Grp_Prd_ID.TabIndex = 28
        Me.txt_Grp_Prd_ID.ToolTip = "Auto number"
        '
        'txt_Grp_Prd_Reamark
        '
        Me.txt_Grp_Prd_Reamark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Grp_Prd_Reamark.Location = New System.Drawing.Point(113, 112)
        Me.txt_Grp_Prd_Reamark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Grp_Prd_Reamark.Name = "txt_Grp_Prd_Reamark"
        Me.txt_Grp_Prd_Reamark.Size = New System.Drawing.Size(235, 26)
        Me.txt_Grp_Prd_Reamark.TabIndex = 26
        Me.txt_Grp_Prd_Reamark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(55, 117)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl7.TabIndex = 23
        Me.LabelControl7.Text = "หมายเหตุ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(37, 78)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "ชื่อกลุ่มสินค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(59, 37)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "รหัสกลุ่ม"
        '
        'txt_Grp_Prd_Name
        '
        Me.txt_Grp_Prd_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Grp_Prd_Name.Location = New System.Drawing.Point(113, 73)
        Me.txt_Grp_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Grp_Prd_Name.Name = "txt_Grp_Prd_Name"
        Me.txt_Grp_Prd_Name.Size = New System.Drawing.Size(235, 26)
        Me.txt_Grp_Prd_Name.TabIndex = 21
        Me.txt_Grp_Prd_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(136, 160)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(131, 38)
        Me.btn_Save.TabIndex = 29
        Me.btn_Save.Text = "บันทึกข้อมูล"
        Me.btn_Save.Visible = False
        '
        'btn_Edit_Save
        '
        Me.btn_Edit_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Edit_Save.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Edit_Save.Appearance.Options.UseFont = True
        Me.btn_Edit_Save.Appearance.Options.UseForeColor = True
        Me.btn_Edit_Save.ImageOptions.Image = CType(resources.GetObject("btn_Edit_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Edit_Save.Location = New System.Drawing.Point(136, 160)
        Me.btn_Edit_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit_Save.Name = "btn_Edit_Save"
        Me.btn_Edit_Save.Size = New System.Drawing.Size(131, 38)
        Me.btn_Edit_Save.TabIndex = 30
        Me.btn_Edit_Save.Text = "แก้ไขข้อมูล"
        Me.btn_Edit_Save.Visible = False
        '
        'frm_New_Grp_Prd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(427, 252)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Grp_Prd.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Grp_Prd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เพิ่ม - แก้ไขข้อมูล กลุ่มสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_Grp_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Grp_Prd_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_Grp_Prd_Reamark As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Grp_Prd_Name As TextBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Edit_Save As DevExpress.XtraEditors.CheckButton
End Class
