<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Oder_Prc_Selec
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Oder_Prc_Selec))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btn_Confirm_Edit = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Prd_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Confirm = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Prc_Sale = New System.Windows.Forms.TextBox()
        Me.txt_Prc_Cos = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Unit = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Prd_Name = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_ID = New DevExpress.XtraEditors.ButtonEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(350, 458)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.btn_Confirm_Edit)
        Me.GroupControl3.Controls.Add(Me.txt_Prd_Qty)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.btn_Confirm)
        Me.GroupControl3.Controls.Add(Me.txt_Prc_Sale)
        Me.GroupControl3.Controls.Add(Me.txt_Prc_Cos)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 247)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(346, 208)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "ข้อมูลราคาสินค้า"
        '
        'btn_Confirm_Edit
        '
        Me.btn_Confirm_Edit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confirm_Edit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Confirm_Edit.Appearance.Options.UseFont = True
        Me.btn_Confirm_Edit.Appearance.Options.UseForeColor = True
        Me.btn_Confirm_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confirm_Edit.ImageOptions.Image = CType(resources.GetObject("btn_Confirm_Edit.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Confirm_Edit.Location = New System.Drawing.Point(114, 150)
        Me.btn_Confirm_Edit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Confirm_Edit.Name = "btn_Confirm_Edit"
        Me.btn_Confirm_Edit.Size = New System.Drawing.Size(118, 30)
        Me.btn_Confirm_Edit.TabIndex = 44
        Me.btn_Confirm_Edit.Text = "แก้ไข"
        Me.btn_Confirm_Edit.Visible = False
        '
        'txt_Prd_Qty
        '
        Me.txt_Prd_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Qty.Location = New System.Drawing.Point(96, 37)
        Me.txt_Prd_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_Qty.Name = "txt_Prd_Qty"
        Me.txt_Prd_Qty.Size = New System.Drawing.Size(163, 26)
        Me.txt_Prd_Qty.TabIndex = 43
        Me.txt_Prd_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(49, 42)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl5.TabIndex = 42
        Me.LabelControl5.Text = "จำนวน"
        '
        'btn_Confirm
        '
        Me.btn_Confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confirm.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Confirm.Appearance.Options.UseFont = True
        Me.btn_Confirm.Appearance.Options.UseForeColor = True
        Me.btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Confirm.ImageOptions.Image = CType(resources.GetObject("btn_Confirm.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Confirm.Location = New System.Drawing.Point(114, 150)
        Me.btn_Confirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Confirm.Name = "btn_Confirm"
        Me.btn_Confirm.Size = New System.Drawing.Size(118, 30)
        Me.btn_Confirm.TabIndex = 39
        Me.btn_Confirm.Text = "ตกลง"
        Me.btn_Confirm.Visible = False
        '
        'txt_Prc_Sale
        '
        Me.txt_Prc_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prc_Sale.Location = New System.Drawing.Point(96, 105)
        Me.txt_Prc_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prc_Sale.Name = "txt_Prc_Sale"
        Me.txt_Prc_Sale.Size = New System.Drawing.Size(163, 26)
        Me.txt_Prc_Sale.TabIndex = 38
        Me.txt_Prc_Sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Prc_Sale.Visible = False
        '
        'txt_Prc_Cos
        '
        Me.txt_Prc_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prc_Cos.Location = New System.Drawing.Point(96, 71)
        Me.txt_Prc_Cos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prc_Cos.Name = "txt_Prc_Cos"
        Me.txt_Prc_Cos.Size = New System.Drawing.Size(163, 26)
        Me.txt_Prc_Cos.TabIndex = 37
        Me.txt_Prc_Cos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(27, 110)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "ขาย/หน่วย"
        Me.LabelControl4.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(16, 76)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "ต้นทุน/หน่วย"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.PictureEdit1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 107)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(346, 140)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "รูปภาพสินค้า"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(96, 28)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(163, 102)
        Me.PictureEdit1.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Lbl_Unit)
        Me.GroupControl1.Controls.Add(Me.Lbl_Prd_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Prd_ID)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(346, 105)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "ข้อมูลสินค้า"
        '
        'Lbl_Unit
        '
        Me.Lbl_Unit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Unit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Lbl_Unit.Appearance.Options.UseFont = True
        Me.Lbl_Unit.Appearance.Options.UseForeColor = True
        Me.Lbl_Unit.Location = New System.Drawing.Point(280, 69)
        Me.Lbl_Unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Unit.Name = "Lbl_Unit"
        Me.Lbl_Unit.Size = New System.Drawing.Size(28, 14)
        Me.Lbl_Unit.TabIndex = 4
        Me.Lbl_Unit.Text = "หน่วย"
        '
        'Lbl_Prd_Name
        '
        Me.Lbl_Prd_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prd_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Prd_Name.Appearance.Options.UseFont = True
        Me.Lbl_Prd_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_Prd_Name.Location = New System.Drawing.Point(96, 69)
        Me.Lbl_Prd_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Prd_Name.Name = "Lbl_Prd_Name"
        Me.Lbl_Prd_Name.Size = New System.Drawing.Size(46, 16)
        Me.Lbl_Prd_Name.TabIndex = 3
        Me.Lbl_Prd_Name.Text = "ชื่อสินค้า"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(35, 69)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ชื่อสินค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(24, 33)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "หมายเลข"
        '
        'txt_Prd_ID
        '
        Me.txt_Prd_ID.Location = New System.Drawing.Point(96, 30)
        Me.txt_Prd_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Prd_ID.Name = "txt_Prd_ID"
        Me.txt_Prd_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Prd_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Prd_ID.Size = New System.Drawing.Size(188, 22)
        Me.txt_Prd_ID.TabIndex = 0
        '
        'frm_New_Oder_Prc_Selec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 458)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_New_Oder_Prc_Selec.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_New_Oder_Prc_Selec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เลือกจำนวน - ราคา"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_Prd_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_Prd_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prc_Sale As TextBox
    Friend WithEvents txt_Prc_Cos As TextBox
    Friend WithEvents btn_Confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_Qty As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Confirm_Edit As DevExpress.XtraEditors.CheckButton
End Class
