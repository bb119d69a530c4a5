<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Ad_Pic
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Bills = New System.Windows.Forms.Label()
        Me.Btn_Add_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(700, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "รูปภาพประกอบรายการ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.Lbl_Bills)
        Me.PanelControl1.Controls.Add(Me.Btn_Add_Pic)
        Me.PanelControl1.Controls.Add(Me.Btn_Del_Pic)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(700, 45)
        Me.PanelControl1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "เลขที่บิล :"
        '
        'Lbl_Bills
        '
        Me.Lbl_Bills.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Bills.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Bills.Location = New System.Drawing.Point(80, 13)
        Me.Lbl_Bills.Name = "Lbl_Bills"
        Me.Lbl_Bills.Size = New System.Drawing.Size(250, 20)
        Me.Lbl_Bills.TabIndex = 1
        '
        'Btn_Add_Pic
        '
        Me.Btn_Add_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Add_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Add_Pic.Appearance.Options.UseFont = True
        Me.Btn_Add_Pic.Appearance.Options.UseForeColor = True
        Me.Btn_Add_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_Pic.Location = New System.Drawing.Point(440, 7)
        Me.Btn_Add_Pic.Name = "Btn_Add_Pic"
        Me.Btn_Add_Pic.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Add_Pic.TabIndex = 2
        Me.Btn_Add_Pic.Text = "เพิ่มรูปภาพ"
        '
        'Btn_Del_Pic
        '
        Me.Btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Del_Pic.Appearance.Options.UseFont = True
        Me.Btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.Btn_Del_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Pic.Location = New System.Drawing.Point(566, 7)
        Me.Btn_Del_Pic.Name = "Btn_Del_Pic"
        Me.Btn_Del_Pic.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Del_Pic.TabIndex = 3
        Me.Btn_Del_Pic.Text = "ลบรูปภาพ"
        '
        'ListView1
        '
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.HideSelection = False
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(0, 70)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(700, 430)
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(150, 150)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        '
        'frm_Ad_Pic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Ad_Pic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รูปภาพประกอบรายการ"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Bills As Label
    Friend WithEvents Btn_Add_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
