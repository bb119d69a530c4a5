<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Home_List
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Home_List))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Btn_Open_adHome = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboProjectName = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.ContextMenuStrip1_home = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Edit_home = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_home = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1_home.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1085, 20)
        Me.Lbl_Title.TabIndex = 47
        Me.Lbl_Title.Text = "รายชื่อบ้าน"
        '
        'Btn_Open_adHome
        '
        Me.Btn_Open_adHome.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_adHome.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_adHome.Appearance.Options.UseFont = True
        Me.Btn_Open_adHome.Appearance.Options.UseForeColor = True
        Me.Btn_Open_adHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Open_adHome.ImageOptions.Image = CType(resources.GetObject("Btn_Open_adHome.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Open_adHome.Location = New System.Drawing.Point(10, 6)
        Me.Btn_Open_adHome.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Open_adHome.Name = "Btn_Open_adHome"
        Me.Btn_Open_adHome.Size = New System.Drawing.Size(115, 46)
        Me.Btn_Open_adHome.TabIndex = 4
        Me.Btn_Open_adHome.Text = " + เพิ่มบ้าน"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.Panel1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1085, 603)
        Me.PanelControl2.TabIndex = 110
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GridControl1.Location = New System.Drawing.Point(2, 63)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1081, 538)
        Me.GridControl1.TabIndex = 248
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_Open_adHome)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.ComboProjectName)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.SearchControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1081, 61)
        Me.Panel1.TabIndex = 247
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(165, 6)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl3.TabIndex = 337
        Me.LabelControl3.Text = "ชื่อโครงการ"
        '
        'ComboProjectName
        '
        Me.ComboProjectName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboProjectName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboProjectName.BackColor = System.Drawing.Color.White
        Me.ComboProjectName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProjectName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProjectName.ForeColor = System.Drawing.Color.Black
        Me.ComboProjectName.FormattingEnabled = True
        Me.ComboProjectName.Location = New System.Drawing.Point(235, 4)
        Me.ComboProjectName.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.ComboProjectName.Name = "ComboProjectName"
        Me.ComboProjectName.Size = New System.Drawing.Size(348, 26)
        Me.ComboProjectName.TabIndex = 336
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(197, 36)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl1.TabIndex = 244
        Me.LabelControl1.Text = "ค้นหา"
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(235, 33)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Size = New System.Drawing.Size(348, 24)
        Me.SearchControl1.TabIndex = 243
        '
        'ContextMenuStrip1_home
        '
        Me.ContextMenuStrip1_home.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Edit_home, Me.Btn_Delete_home})
        Me.ContextMenuStrip1_home.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_home.Size = New System.Drawing.Size(165, 48)
        '
        'Btn_Edit_home
        '
        Me.Btn_Edit_home.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit_home.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_home.Image = My.Resources.Resources.home_16x16
        Me.Btn_Edit_home.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_home.Name = "Btn_Edit_home"
        Me.Btn_Edit_home.Size = New System.Drawing.Size(164, 22)
        Me.Btn_Edit_home.Text = "1. แก้ไขข้อมูล"
        '
        'Btn_Delete_home
        '
        Me.Btn_Delete_home.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_home.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_home.Image = My.Resources.Resources.clear_16x161
        Me.Btn_Delete_home.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_home.Name = "Btn_Delete_home"
        Me.Btn_Delete_home.Size = New System.Drawing.Size(164, 22)
        Me.Btn_Delete_home.Text = "2. ลบข้อมูล"
        '
        'frm_Home_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 623)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Home_List"
        Me.Text = "รายชื่อบ้าน"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1_home.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Btn_Open_adHome As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboProjectName As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents ContextMenuStrip1_home As ContextMenuStrip
    Friend WithEvents Btn_Edit_home As ToolStripMenuItem
    Friend WithEvents Btn_Delete_home As ToolStripMenuItem
End Class
