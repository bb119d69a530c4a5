<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_New_Recive_Prd_SN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Recive_Prd_SN))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LbL_Rcv_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Id = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Scan_Barcode = New System.Windows.Forms.TextBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Row = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_del = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Clear_tb_Recive_Prd_SN = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LbL_Rcv_ID)
        Me.PanelControl1.Controls.Add(Me.Txt_Prd_Name)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.Txt_Prd_Id)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txt_Scan_Barcode)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(689, 84)
        Me.PanelControl1.TabIndex = 2
        '
        'LbL_Rcv_ID
        '
        Me.LbL_Rcv_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbL_Rcv_ID.Location = New System.Drawing.Point(6, 31)
        Me.LbL_Rcv_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LbL_Rcv_ID.Name = "LbL_Rcv_ID"
        Me.LbL_Rcv_ID.Size = New System.Drawing.Size(88, 17)
        Me.LbL_Rcv_ID.TabIndex = 41
        Me.LbL_Rcv_ID.Text = "หมายเลขบิลรับ"
        Me.LbL_Rcv_ID.Visible = False
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Name.Location = New System.Drawing.Point(418, 6)
        Me.Txt_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.ReadOnly = True
        Me.Txt_Prd_Name.Size = New System.Drawing.Size(252, 27)
        Me.Txt_Prd_Name.TabIndex = 40
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(353, 9)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 21)
        Me.LabelControl3.TabIndex = 39
        Me.LabelControl3.Text = "ชื่อสินค้า"
        '
        'Txt_Prd_Id
        '
        Me.Txt_Prd_Id.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Id.Location = New System.Drawing.Point(121, 6)
        Me.Txt_Prd_Id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Prd_Id.Name = "Txt_Prd_Id"
        Me.Txt_Prd_Id.ReadOnly = True
        Me.Txt_Prd_Id.Size = New System.Drawing.Size(224, 27)
        Me.Txt_Prd_Id.TabIndex = 38
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(12, 9)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(103, 21)
        Me.LabelControl4.TabIndex = 37
        Me.LabelControl4.Text = "หมายเลขสินค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(6, 50)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(109, 21)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "บาร์โค้ด Serieal"
        '
        'txt_Scan_Barcode
        '
        Me.txt_Scan_Barcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Scan_Barcode.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Scan_Barcode.Location = New System.Drawing.Point(121, 47)
        Me.txt_Scan_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Scan_Barcode.Name = "txt_Scan_Barcode"
        Me.txt_Scan_Barcode.Size = New System.Drawing.Size(549, 29)
        Me.txt_Scan_Barcode.TabIndex = 10
        Me.txt_Scan_Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 84)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(689, 567)
        Me.PanelControl2.TabIndex = 3
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Controls.Add(Me.PanelControl3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(685, 563)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "รายการ Serieal"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HoverSelection = True
        Me.ListView1.Location = New System.Drawing.Point(2, 24)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(681, 491)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "หมายเลขสินค้า"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 140
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "     ชื่อ สินค้า"
        Me.ColumnHeader3.Width = 180
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "หมายเลข Serieal"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 200
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.Lbl_Row)
        Me.PanelControl3.Controls.Add(Me.Btn_Save)
        Me.PanelControl3.Controls.Add(Me.btn_del)
        Me.PanelControl3.Controls.Add(Me.btn_Del_All)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 515)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(681, 46)
        Me.PanelControl3.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(486, 7)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(82, 21)
        Me.LabelControl2.TabIndex = 45
        Me.LabelControl2.Text = "รวมจำนวน"
        '
        'Lbl_Row
        '
        Me.Lbl_Row.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Row.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Row.Location = New System.Drawing.Point(573, 7)
        Me.Lbl_Row.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Row.Name = "Lbl_Row"
        Me.Lbl_Row.Size = New System.Drawing.Size(53, 21)
        Me.Lbl_Row.TabIndex = 42
        Me.Lbl_Row.Text = "จำนวน"
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Image = CType(resources.GetObject("Btn_Save.Image"), System.Drawing.Image)
        Me.Btn_Save.Location = New System.Drawing.Point(297, 4)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(168, 38)
        Me.Btn_Save.TabIndex = 44
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'btn_del
        '
        Me.btn_del.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_del.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_del.Appearance.Options.UseFont = True
        Me.btn_del.Appearance.Options.UseForeColor = True
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.Image = CType(resources.GetObject("btn_del.Image"), System.Drawing.Image)
        Me.btn_del.Location = New System.Drawing.Point(136, 4)
        Me.btn_del.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(80, 28)
        Me.btn_del.TabIndex = 3
        Me.btn_del.Text = "Delete"
        '
        'btn_Del_All
        '
        Me.btn_Del_All.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_All.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_All.Appearance.Options.UseFont = True
        Me.btn_Del_All.Appearance.Options.UseForeColor = True
        Me.btn_Del_All.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_All.Image = CType(resources.GetObject("btn_Del_All.Image"), System.Drawing.Image)
        Me.btn_Del_All.Location = New System.Drawing.Point(16, 4)
        Me.btn_Del_All.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(101, 28)
        Me.btn_Del_All.TabIndex = 2
        Me.btn_Del_All.Text = "Delete ALL"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Clear_tb_Recive_Prd_SN})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(349, 64)
        '
        'Btn_Clear_tb_Recive_Prd_SN
        '
        Me.Btn_Clear_tb_Recive_Prd_SN.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Clear_tb_Recive_Prd_SN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Clear_tb_Recive_Prd_SN.Image = CType(resources.GetObject("Btn_Clear_tb_Recive_Prd_SN.Image"), System.Drawing.Image)
        Me.Btn_Clear_tb_Recive_Prd_SN.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Clear_tb_Recive_Prd_SN.Name = "Btn_Clear_tb_Recive_Prd_SN"
        Me.Btn_Clear_tb_Recive_Prd_SN.Size = New System.Drawing.Size(348, 38)
        Me.Btn_Clear_tb_Recive_Prd_SN.Text = "1. Clear ล้าง ซีเรียวที่จองใว้ ใหม่"
        '
        'frm_New_Recive_Prd_SN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 651)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Recive_Prd_SN"
        Me.Text = "เพิ่มหมายเลข Serieal Number"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Scan_Barcode As TextBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Prd_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Id As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_del As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_All As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LbL_Rcv_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Row As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Clear_tb_Recive_Prd_SN As ToolStripMenuItem
End Class
