<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Sale_select_Quotation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Sale_select_Quotation))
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Chk_ShowAll_Status = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Refrest = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Chk_ShowAll_Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 39)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1510, 414)
        Me.PanelControl2.TabIndex = 11
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1506, 410)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ตารางข้อมูลรายการใบเสนอราคา"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HoverSelection = True
        Me.ListView1.Location = New System.Drawing.Point(2, 24)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1502, 384)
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
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "เลขที่ใบเสนอราคา"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 120
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "หมายเลขลูกค้า"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ชื่อลูกค้า"
        Me.ColumnHeader11.Width = 170
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "จำนวนสินค้า"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 100
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รวมราคาสินค้า"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "รวมส่วนลด/บาท"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ภาษีมูลค่าเพิ่ม 7 %"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ราคารวมภาษีมูลค่าเพิ่ม "
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 180
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "สถานะใบเสนอราคา"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 150
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Chk_ShowAll_Status)
        Me.PanelControl1.Controls.Add(Me.CheckButton5)
        Me.PanelControl1.Controls.Add(Me.btn_Refrest)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1510, 39)
        Me.PanelControl1.TabIndex = 10
        '
        'Chk_ShowAll_Status
        '
        Me.Chk_ShowAll_Status.Location = New System.Drawing.Point(730, 7)
        Me.Chk_ShowAll_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_ShowAll_Status.Name = "Chk_ShowAll_Status"
        Me.Chk_ShowAll_Status.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_ShowAll_Status.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_ShowAll_Status.Properties.Caption = "โชว์สถานะทั้งหมด"
        Me.Chk_ShowAll_Status.Size = New System.Drawing.Size(141, 22)
        Me.Chk_ShowAll_Status.TabIndex = 40
        '
        'CheckButton5
        '
        Me.CheckButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton5.Appearance.Options.UseFont = True
        Me.CheckButton5.Appearance.Options.UseForeColor = True
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton5.Image = CType(resources.GetObject("CheckButton5.Image"), System.Drawing.Image)
        Me.CheckButton5.Location = New System.Drawing.Point(943, 4)
        Me.CheckButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(162, 34)
        Me.CheckButton5.TabIndex = 39
        Me.CheckButton5.Text = "เลือกใบเสนอราคานี้"
        '
        'btn_Refrest
        '
        Me.btn_Refrest.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refrest.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Refrest.Appearance.Options.UseFont = True
        Me.btn_Refrest.Appearance.Options.UseForeColor = True
        Me.btn_Refrest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Refrest.Image = CType(resources.GetObject("btn_Refrest.Image"), System.Drawing.Image)
        Me.btn_Refrest.Location = New System.Drawing.Point(603, 7)
        Me.btn_Refrest.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Refrest.Name = "btn_Refrest"
        Me.btn_Refrest.Size = New System.Drawing.Size(82, 27)
        Me.btn_Refrest.TabIndex = 20
        Me.btn_Refrest.Text = "Refrest"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(287, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 17)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "ค้นหาข้อมูล "
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(360, 6)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(235, 27)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_New_Sale_select_Quotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1510, 453)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Sale_select_Quotation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เลือกใบเสนอราคาเพื่อสร้างบิลขาย"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Chk_ShowAll_Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Refrest As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Search As TextBox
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
    Friend WithEvents Chk_ShowAll_Status As DevExpress.XtraEditors.CheckEdit
End Class
