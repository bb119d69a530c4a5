<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Package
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_PK_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_PK_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_PK_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_Qty = New System.Windows.Forms.Label()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_Sale = New System.Windows.Forms.Label()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Delete_Item = New DevExpress.XtraEditors.CheckButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.Lbl_Title.Size = New System.Drawing.Size(760, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "แพ็คเกจสินค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "รหัสแพ็คเกจ :"
        '
        'txt_PK_ID
        '
        Me.txt_PK_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_PK_ID.Location = New System.Drawing.Point(150, 38)
        Me.txt_PK_ID.Name = "txt_PK_ID"
        Me.txt_PK_ID.Size = New System.Drawing.Size(595, 26)
        Me.txt_PK_ID.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "ชื่อแพ็คเกจ :"
        '
        'txt_PK_Name
        '
        Me.txt_PK_Name.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_PK_Name.Location = New System.Drawing.Point(150, 70)
        Me.txt_PK_Name.Name = "txt_PK_Name"
        Me.txt_PK_Name.Size = New System.Drawing.Size(595, 26)
        Me.txt_PK_Name.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "หมายเหตุ :"
        '
        'txt_PK_Remark
        '
        Me.txt_PK_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_PK_Remark.Location = New System.Drawing.Point(150, 102)
        Me.txt_PK_Remark.Name = "txt_PK_Remark"
        Me.txt_PK_Remark.Size = New System.Drawing.Size(595, 26)
        Me.txt_PK_Remark.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "เพิ่มรหัสสินค้า :"
        '
        'Txt_Prd_ID
        '
        Me.Txt_Prd_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Prd_ID.Location = New System.Drawing.Point(150, 134)
        Me.Txt_Prd_ID.Name = "Txt_Prd_ID"
        Me.Txt_Prd_ID.Size = New System.Drawing.Size(595, 26)
        Me.Txt_Prd_ID.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "จำนวนรวม :"
        '
        'Lbl_Total_Qty
        '
        Me.Lbl_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Total_Qty.Location = New System.Drawing.Point(150, 166)
        Me.Lbl_Total_Qty.Name = "Lbl_Total_Qty"
        Me.Lbl_Total_Qty.Size = New System.Drawing.Size(595, 26)
        Me.Lbl_Total_Qty.TabIndex = 10
        Me.Lbl_Total_Qty.Text = "0.00"
        Me.Lbl_Total_Qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "ราคารวม :"
        '
        'Lbl_Total_Sale
        '
        Me.Lbl_Total_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Lbl_Total_Sale.Location = New System.Drawing.Point(150, 198)
        Me.Lbl_Total_Sale.Name = "Lbl_Total_Sale"
        Me.Lbl_Total_Sale.Size = New System.Drawing.Size(595, 26)
        Me.Lbl_Total_Sale.TabIndex = 12
        Me.Lbl_Total_Sale.Text = "0.00"
        Me.Lbl_Total_Sale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.Location = New System.Drawing.Point(150, 236)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(130, 30)
        Me.btn_Save.TabIndex = 13
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Btn_Delete_Item
        '
        Me.Btn_Delete_Item.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Btn_Delete_Item.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Delete_Item.Appearance.Options.UseFont = True
        Me.Btn_Delete_Item.Appearance.Options.UseForeColor = True
        Me.Btn_Delete_Item.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete_Item.Location = New System.Drawing.Point(290, 236)
        Me.Btn_Delete_Item.Name = "Btn_Delete_Item"
        Me.Btn_Delete_Item.Size = New System.Drawing.Size(130, 30)
        Me.Btn_Delete_Item.TabIndex = 14
        Me.Btn_Delete_Item.Text = "ลบรายการ"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(6, 280)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(748, 300)
        Me.ListView1.TabIndex = 50
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ลำดับ"
        Me.ColumnHeader1.Width = 50
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รหัสสินค้า"
        Me.ColumnHeader2.Width = 110
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ชื่อสินค้า"
        Me.ColumnHeader3.Width = 220
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "หน่วย"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "จำนวน"
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ราคาขาย"
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ส่วนลด"
        Me.ColumnHeader7.Width = 70
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "รวม"
        Me.ColumnHeader8.Width = 80
        '
        'frm_New_Package
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 586)
        Me.Controls.Add(Me.Btn_Delete_Item)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.Lbl_Total_Sale)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Lbl_Total_Qty)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.Txt_Prd_ID)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txt_PK_Remark)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txt_PK_Name)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txt_PK_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_New_Package"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แพ็คเกจสินค้า"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_PK_ID As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_PK_Name As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_PK_Remark As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_ID As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Total_Qty As Label
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Total_Sale As Label
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Delete_Item As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
End Class
