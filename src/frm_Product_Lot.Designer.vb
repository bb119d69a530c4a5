<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_Lot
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Lot))
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListViewLot = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_ZA = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_AZ = New DevExpress.XtraEditors.CheckButton()
        Me.Chk_Show_Lot_0 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Txt_Blacn = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_T_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_T_RCV = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.Chk_Show_Lot_0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "จำนวนคงเหลือ"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รวมจำนวนตัดขาย"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "หมายเลขล็อต"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 140
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "หน่วยนับ"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 70
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ชื่อสินค้า"
        Me.ColumnHeader7.Width = 240
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "หมายเลขสินค้า"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 110
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ListViewLot
        '
        Me.ListViewLot.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListViewLot.AllowColumnReorder = True
        Me.ListViewLot.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader7, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListViewLot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewLot.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewLot.FullRowSelect = True
        Me.ListViewLot.GridLines = True
        Me.ListViewLot.HideSelection = False
        Me.ListViewLot.Location = New System.Drawing.Point(2, 39)
        Me.ListViewLot.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListViewLot.Name = "ListViewLot"
        Me.ListViewLot.Size = New System.Drawing.Size(1005, 465)
        Me.ListViewLot.TabIndex = 1
        Me.ListViewLot.UseCompatibleStateImageBehavior = False
        Me.ListViewLot.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "รวมจำนวนรับเข้า"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 120
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.next_32x32
        Me.GroupControl3.Controls.Add(Me.Btn_ZA)
        Me.GroupControl3.Controls.Add(Me.Btn_AZ)
        Me.GroupControl3.Controls.Add(Me.Chk_Show_Lot_0)
        Me.GroupControl3.Controls.Add(Me.ListViewLot)
        Me.GroupControl3.Controls.Add(Me.PanelControl3)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(2, 41)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1009, 565)
        Me.GroupControl3.TabIndex = 11
        Me.GroupControl3.Text = " จำนวนคงเหลือตามล็อต"
        '
        'Btn_ZA
        '
        Me.Btn_ZA.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Btn_ZA.ImageOptions.Image = CType(resources.GetObject("Btn_ZA.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_ZA.Location = New System.Drawing.Point(577, 6)
        Me.Btn_ZA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_ZA.Name = "Btn_ZA"
        Me.Btn_ZA.Size = New System.Drawing.Size(28, 22)
        Me.Btn_ZA.TabIndex = 60
        Me.Btn_ZA.Text = "ZA"
        '
        'Btn_AZ
        '
        Me.Btn_AZ.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Btn_AZ.ImageOptions.Image = CType(resources.GetObject("Btn_AZ.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_AZ.Location = New System.Drawing.Point(577, 6)
        Me.Btn_AZ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_AZ.Name = "Btn_AZ"
        Me.Btn_AZ.Size = New System.Drawing.Size(28, 22)
        Me.Btn_AZ.TabIndex = 59
        Me.Btn_AZ.Text = "AZ"
        '
        'Chk_Show_Lot_0
        '
        Me.Chk_Show_Lot_0.Location = New System.Drawing.Point(371, 5)
        Me.Chk_Show_Lot_0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Show_Lot_0.Name = "Chk_Show_Lot_0"
        Me.Chk_Show_Lot_0.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Show_Lot_0.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Chk_Show_Lot_0.Properties.Appearance.Options.UseFont = True
        Me.Chk_Show_Lot_0.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Show_Lot_0.Properties.Caption = "แสดงเลขล็อต 0"
        Me.Chk_Show_Lot_0.Size = New System.Drawing.Size(175, 20)
        Me.Chk_Show_Lot_0.TabIndex = 6
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PictureBox1)
        Me.PanelControl3.Controls.Add(Me.Txt_Blacn)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.Txt_T_Sale)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.txt_T_RCV)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 504)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1005, 59)
        Me.PanelControl3.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Location = New System.Drawing.Point(397, 3)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 52)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'Txt_Blacn
        '
        Me.Txt_Blacn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Blacn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Blacn.Location = New System.Drawing.Point(851, 2)
        Me.Txt_Blacn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Blacn.Name = "Txt_Blacn"
        Me.Txt_Blacn.Size = New System.Drawing.Size(140, 23)
        Me.Txt_Blacn.TabIndex = 58
        Me.Txt_Blacn.Text = "1"
        Me.Txt_Blacn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(891, 29)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl2.TabIndex = 57
        Me.LabelControl2.Text = "รวมคงเหลือ"
        '
        'Txt_T_Sale
        '
        Me.Txt_T_Sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_T_Sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Sale.Location = New System.Drawing.Point(705, 2)
        Me.Txt_T_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_T_Sale.Name = "Txt_T_Sale"
        Me.Txt_T_Sale.Size = New System.Drawing.Size(140, 23)
        Me.Txt_T_Sale.TabIndex = 56
        Me.Txt_T_Sale.Text = "1"
        Me.Txt_T_Sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(757, 29)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl1.TabIndex = 55
        Me.LabelControl1.Text = "รวมขาย"
        '
        'txt_T_RCV
        '
        Me.txt_T_RCV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_T_RCV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_T_RCV.Location = New System.Drawing.Point(559, 2)
        Me.txt_T_RCV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_T_RCV.Name = "txt_T_RCV"
        Me.txt_T_RCV.Size = New System.Drawing.Size(140, 23)
        Me.txt_T_RCV.TabIndex = 54
        Me.txt_T_RCV.Text = "1"
        Me.txt_T_RCV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(602, 29)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl5.TabIndex = 53
        Me.LabelControl5.Text = "รวมรับเข้า"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1013, 608)
        Me.PanelControl2.TabIndex = 14
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.Btn_Search)
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1009, 39)
        Me.PanelControl1.TabIndex = 10
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(119, 10)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl21.TabIndex = 58
        Me.LabelControl21.Text = "ค้นหา หมายเลขล็อต"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(763, 6)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(65, 27)
        Me.Btn_Search.TabIndex = 57
        Me.Btn_Search.Text = "ค้นหา"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(233, 6)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(522, 25)
        Me.txt_Search.TabIndex = 56
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_Product_Lot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 608)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Product_Lot.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Product_Lot"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เลือกหมายเลขล็อตการผลิต"
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.Chk_Show_Lot_0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ListViewLot As ListView
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Blacn As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_T_Sale As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_T_RCV As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Chk_Show_Lot_0 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Btn_ZA As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_AZ As DevExpress.XtraEditors.CheckButton
End Class
