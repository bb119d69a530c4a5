<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPipeHelp
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel_left = New System.Windows.Forms.Panel()
        Me.ListBox_help = New System.Windows.Forms.ListBox()
        Me.Panel_search = New System.Windows.Forms.Panel()
        Me.btn_refresh = New DevExpress.XtraEditors.SimpleButton()
        Me.txt_search = New System.Windows.Forms.TextBox()
        Me.lbl_search = New System.Windows.Forms.Label()
        Me.Panel_right = New System.Windows.Forms.Panel()
        Me.txt_content = New System.Windows.Forms.RichTextBox()
        Me.Panel_header = New System.Windows.Forms.Panel()
        Me.lbl_category = New System.Windows.Forms.Label()
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.Panel_left.SuspendLayout()
        Me.Panel_search.SuspendLayout()
        Me.Panel_right.SuspendLayout()
        Me.Panel_header.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_left
        '
        Me.Panel_left.Controls.Add(Me.ListBox_help)
        Me.Panel_left.Controls.Add(Me.Panel_search)
        Me.Panel_left.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_left.Location = New System.Drawing.Point(0, 0)
        Me.Panel_left.Name = "Panel_left"
        Me.Panel_left.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel_left.Size = New System.Drawing.Size(425, 650)
        Me.Panel_left.TabIndex = 0
        '
        'ListBox_help
        '
        Me.ListBox_help.BackColor = System.Drawing.SystemColors.Menu
        Me.ListBox_help.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_help.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_help.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox_help.FormattingEnabled = True
        Me.ListBox_help.ItemHeight = 18
        Me.ListBox_help.Location = New System.Drawing.Point(8, 82)
        Me.ListBox_help.Name = "ListBox_help"
        Me.ListBox_help.Size = New System.Drawing.Size(409, 560)
        Me.ListBox_help.TabIndex = 1
        '
        'Panel_search
        '
        Me.Panel_search.Controls.Add(Me.btn_refresh)
        Me.Panel_search.Controls.Add(Me.txt_search)
        Me.Panel_search.Controls.Add(Me.lbl_search)
        Me.Panel_search.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_search.Location = New System.Drawing.Point(8, 8)
        Me.Panel_search.Name = "Panel_search"
        Me.Panel_search.Size = New System.Drawing.Size(409, 74)
        Me.Panel_search.TabIndex = 0
        '
        'btn_refresh
        '
        Me.btn_refresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_refresh.Location = New System.Drawing.Point(346, 36)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(60, 26)
        Me.btn_refresh.TabIndex = 2
        Me.btn_refresh.Text = "โหลด"
        '
        'txt_search
        '
        Me.txt_search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_search.BackColor = System.Drawing.SystemColors.Info
        Me.txt_search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_search.Location = New System.Drawing.Point(6, 36)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.Size = New System.Drawing.Size(334, 26)
        Me.txt_search.TabIndex = 1
        Me.txt_search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_search
        '
        Me.lbl_search.AutoSize = True
        Me.lbl_search.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_search.Location = New System.Drawing.Point(3, 10)
        Me.lbl_search.Name = "lbl_search"
        Me.lbl_search.Size = New System.Drawing.Size(73, 17)
        Me.lbl_search.TabIndex = 0
        Me.lbl_search.Text = "ค้นหาคู่มือ"
        '
        'Panel_right
        '
        Me.Panel_right.Controls.Add(Me.txt_content)
        Me.Panel_right.Controls.Add(Me.Panel_header)
        Me.Panel_right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_right.Location = New System.Drawing.Point(425, 0)
        Me.Panel_right.Name = "Panel_right"
        Me.Panel_right.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel_right.Size = New System.Drawing.Size(675, 650)
        Me.Panel_right.TabIndex = 1
        '
        'txt_content
        '
        Me.txt_content.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_content.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_content.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_content.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_content.Location = New System.Drawing.Point(8, 82)
        Me.txt_content.Name = "txt_content"
        Me.txt_content.ReadOnly = True
        Me.txt_content.Size = New System.Drawing.Size(659, 560)
        Me.txt_content.TabIndex = 1
        Me.txt_content.Text = ""
        '
        'Panel_header
        '
        Me.Panel_header.Controls.Add(Me.lbl_category)
        Me.Panel_header.Controls.Add(Me.lbl_title)
        Me.Panel_header.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_header.Location = New System.Drawing.Point(8, 8)
        Me.Panel_header.Name = "Panel_header"
        Me.Panel_header.Size = New System.Drawing.Size(659, 74)
        Me.Panel_header.TabIndex = 0
        '
        'lbl_category
        '
        Me.lbl_category.AutoSize = True
        Me.lbl_category.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_category.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_category.Location = New System.Drawing.Point(5, 41)
        Me.lbl_category.Name = "lbl_category"
        Me.lbl_category.Size = New System.Drawing.Size(41, 17)
        Me.lbl_category.TabIndex = 1
        Me.lbl_category.Text = "หมวด"
        '
        'lbl_title
        '
        Me.lbl_title.AutoSize = True
        Me.lbl_title.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.Navy
        Me.lbl_title.Location = New System.Drawing.Point(3, 12)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(161, 27)
        Me.lbl_title.TabIndex = 0
        Me.lbl_title.Text = "คู่มือการใช้งาน"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(425, 0)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 650)
        Me.SplitterControl1.TabIndex = 2
        Me.SplitterControl1.TabStop = False
        '
        'frmPipeHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 650)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.Panel_right)
        Me.Controls.Add(Me.Panel_left)
        Me.Name = "frmPipeHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "คู่มือการใช้งาน PipeFactory"
        Me.Panel_left.ResumeLayout(False)
        Me.Panel_search.ResumeLayout(False)
        Me.Panel_search.PerformLayout()
        Me.Panel_right.ResumeLayout(False)
        Me.Panel_header.ResumeLayout(False)
        Me.Panel_header.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_left As Panel
    Friend WithEvents ListBox_help As ListBox
    Friend WithEvents Panel_search As Panel
    Friend WithEvents btn_refresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txt_search As TextBox
    Friend WithEvents lbl_search As Label
    Friend WithEvents Panel_right As Panel
    Friend WithEvents txt_content As RichTextBox
    Friend WithEvents Panel_header As Panel
    Friend WithEvents lbl_category As Label
    Friend WithEvents lbl_title As Label
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
End Class
