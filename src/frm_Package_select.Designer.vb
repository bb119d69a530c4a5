<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Package_select
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Package_select))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Open_Lis1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Close_Lis1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_PK_Amount = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Refrest = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Txt_PK_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 44)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1340, 475)
        Me.PanelControl2.TabIndex = 13
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1336, 471)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ตารางข้อมูลรายการแพ็คเกจสินค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1332, 446)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 30
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "วันที่สร้าง"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 120
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "หมายเลข แพ็คเกจ"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 160
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ชื่อ - รายการ แพ็คเกจ"
        Me.ColumnHeader10.Width = 300
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "หมายเหตุ"
        Me.ColumnHeader11.Width = 160
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "จำนวนสินค้า"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 120
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รวมราคาสินค้า"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 120
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "รวมส่วนลด/บาท"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รวมราคาหลังส่วนลด"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 140
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ภาษีมูลค่าเพิ่ม 7 %"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ราคารวมภาษีมูลค่าเพิ่ม "
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Open_Lis1, Me.ToolStrip_Close_Lis1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(228, 48)
        '
        'ToolStrip_Open_Lis1
        '
        Me.ToolStrip_Open_Lis1.Image = CType(resources.GetObject("ToolStrip_Open_Lis1.Image"), System.Drawing.Image)
        Me.ToolStrip_Open_Lis1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Open_Lis1.Name = "ToolStrip_Open_Lis1"
        Me.ToolStrip_Open_Lis1.Size = New System.Drawing.Size(227, 22)
        Me.ToolStrip_Open_Lis1.Text = "Open Corlum - เปิด ขยายคอลัม"
        '
        'ToolStrip_Close_Lis1
        '
        Me.ToolStrip_Close_Lis1.Image = CType(resources.GetObject("ToolStrip_Close_Lis1.Image"), System.Drawing.Image)
        Me.ToolStrip_Close_Lis1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Close_Lis1.Name = "ToolStrip_Close_Lis1"
        Me.ToolStrip_Close_Lis1.Size = New System.Drawing.Size(227, 22)
        Me.ToolStrip_Close_Lis1.Text = "Close Corlum - ปิด ขยายคอลัม"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 17)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "ค้นหาข้อมูล "
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(99, 11)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(267, 26)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Txt_PK_Amount)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.btn_Refrest)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1340, 44)
        Me.PanelControl1.TabIndex = 12
        '
        'Txt_PK_Amount
        '
        Me.Txt_PK_Amount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PK_Amount.Location = New System.Drawing.Point(602, 12)
        Me.Txt_PK_Amount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_PK_Amount.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Txt_PK_Amount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Txt_PK_Amount.Name = "Txt_PK_Amount"
        Me.Txt_PK_Amount.Size = New System.Drawing.Size(78, 26)
        Me.Txt_PK_Amount.TabIndex = 51
        Me.Txt_PK_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_PK_Amount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(505, 17)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl5.TabIndex = 50
        Me.LabelControl5.Text = "จำนวนสินค้า(ชุด)"
        '
        'btn_Refrest
        '
        Me.btn_Refrest.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refrest.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Refrest.Appearance.Options.UseFont = True
        Me.btn_Refrest.Appearance.Options.UseForeColor = True
        Me.btn_Refrest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Refrest.ImageOptions.Image = CType(resources.GetObject("btn_Refrest.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Refrest.Location = New System.Drawing.Point(372, 11)
        Me.btn_Refrest.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Refrest.Name = "btn_Refrest"
        Me.btn_Refrest.Size = New System.Drawing.Size(82, 27)
        Me.btn_Refrest.TabIndex = 20
        Me.btn_Refrest.Text = "Refrest"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(740, 8)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(150, 32)
        Me.CheckButton1.TabIndex = 4
        Me.CheckButton1.Text = "+ สร้างชุดขาย"
        '
        'frm_Package_select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1340, 519)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Package_select.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Package_select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เลือกรายการแพ็คเกจ"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Txt_PK_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Refrest As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStrip_Open_Lis1 As ToolStripMenuItem
    Friend WithEvents ToolStrip_Close_Lis1 As ToolStripMenuItem
    Friend WithEvents Txt_PK_Amount As NumericUpDown
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
End Class
