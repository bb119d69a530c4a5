<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_User_Account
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_User_Account))
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Listview1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_Delete_User_Account = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Edit_User_Acount = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'Listview1
        '
        Me.Listview1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.Listview1.AllowColumnReorder = True
        Me.Listview1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.Listview1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Listview1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Listview1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listview1.FullRowSelect = True
        Me.Listview1.GridLines = True
        Me.Listview1.HideSelection = False
        Me.Listview1.Location = New System.Drawing.Point(2, 22)
        Me.Listview1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Listview1.Name = "Listview1"
        Me.Listview1.Size = New System.Drawing.Size(719, 387)
        Me.Listview1.TabIndex = 1
        Me.Listview1.UseCompatibleStateImageBehavior = False
        Me.Listview1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ชื่อ-นามสกุล"
        Me.ColumnHeader3.Width = 200
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Username"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Password"
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "สถานะ"
        Me.ColumnHeader6.Width = 140
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "หมายเหตุ"
        Me.ColumnHeader7.Width = 200
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit, Me.btn_delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 80)
        '
        'btn_edit
        '
        Me.btn_edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit.ForeColor = System.Drawing.Color.Blue
        Me.btn_edit.Image = My.Resources.Resources.editname_32x32
        Me.btn_edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(154, 38)
        Me.btn_edit.Text = "1. แก้ไข"
        '
        'btn_delete
        '
        Me.btn_delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete.ForeColor = System.Drawing.Color.Red
        Me.btn_delete.Image = My.Resources.Resources.clear_32x32
        Me.btn_delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(154, 38)
        Me.btn_delete.Text = "2. ลบออก"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Listview1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(723, 411)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "ข้อมูลผู้ใช้งาน"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 49)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(727, 415)
        Me.PanelControl2.TabIndex = 3
        '
        'btn_Delete_User_Account
        '
        Me.btn_Delete_User_Account.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Delete_User_Account.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Delete_User_Account.Appearance.Options.UseFont = True
        Me.btn_Delete_User_Account.Appearance.Options.UseForeColor = True
        Me.btn_Delete_User_Account.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Delete_User_Account.ImageOptions.Image = CType(resources.GetObject("btn_Delete_User_Account.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Delete_User_Account.Location = New System.Drawing.Point(560, 12)
        Me.btn_Delete_User_Account.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Delete_User_Account.Name = "btn_Delete_User_Account"
        Me.btn_Delete_User_Account.Size = New System.Drawing.Size(75, 28)
        Me.btn_Delete_User_Account.TabIndex = 3
        Me.btn_Delete_User_Account.Text = "ลบ "
        '
        'btn_Edit_User_Acount
        '
        Me.btn_Edit_User_Acount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Edit_User_Acount.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Edit_User_Acount.Appearance.Options.UseFont = True
        Me.btn_Edit_User_Acount.Appearance.Options.UseForeColor = True
        Me.btn_Edit_User_Acount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit_User_Acount.ImageOptions.Image = CType(resources.GetObject("btn_Edit_User_Acount.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Edit_User_Acount.Location = New System.Drawing.Point(471, 11)
        Me.btn_Edit_User_Acount.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Edit_User_Acount.Name = "btn_Edit_User_Acount"
        Me.btn_Edit_User_Acount.Size = New System.Drawing.Size(75, 28)
        Me.btn_Edit_User_Acount.TabIndex = 2
        Me.btn_Edit_User_Acount.Text = "แก้ใข "
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = My.Resources.Resources.customer_16x16
        Me.CheckButton1.Location = New System.Drawing.Point(385, 12)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(75, 28)
        Me.CheckButton1.TabIndex = 1
        Me.CheckButton1.Text = "+ เพิ่ม "
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btn_Delete_User_Account)
        Me.PanelControl1.Controls.Add(Me.btn_Edit_User_Acount)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(727, 49)
        Me.PanelControl1.TabIndex = 2
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(68, 12)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(294, 27)
        Me.txt_Search.TabIndex = 218
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 17)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 17)
        Me.LabelControl1.TabIndex = 219
        Me.LabelControl1.Text = "ค้นหาชื่อ"
        '
        'frm_User_Account
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 464)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_User_Account.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "frm_User_Account"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายชื่อผู้ใช้งาน"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents Listview1 As ListView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_Delete_User_Account As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Edit_User_Acount As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_edit As ToolStripMenuItem
    Friend WithEvents btn_delete As ToolStripMenuItem
End Class
