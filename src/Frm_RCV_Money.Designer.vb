Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_RCV_Money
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_RCV_Money))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Receipt_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Print_Receipt = New System.Windows.Forms.ComboBox()
        Me.Lbl_Bil_id = New System.Windows.Forms.Label()
        Me.Chk_Print_EM_RCV = New System.Windows.Forms.CheckBox()
        Me.txt_Show_Price = New System.Windows.Forms.TextBox()
        Me.Chk_Oln = New System.Windows.Forms.CheckBox()
        Me.Chk_Cash = New System.Windows.Forms.CheckBox()
        Me.Txt_EM_M_RCV = New System.Windows.Forms.ComboBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox2_Cash = New System.Windows.Forms.GroupBox()
        Me.Txt_Thon = New System.Windows.Forms.TextBox()
        Me.Txt_Rcv_Cash = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1_Oln = New System.Windows.Forms.GroupBox()
        Me.Lbl_Book_Bank = New System.Windows.Forms.Label()
        Me.Txt_Slip_Number = New System.Windows.Forms.TextBox()
        Me.Lbl_Slip = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Txt_Receipt_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2_Cash.SuspendLayout()
        Me.GroupBox1_Oln.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.right_icon1
        Me.GroupControl1.Controls.Add(Me.Txt_Receipt_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.Txt_Print_Receipt)
        Me.GroupControl1.Controls.Add(Me.Lbl_Bil_id)
        Me.GroupControl1.Controls.Add(Me.Chk_Print_EM_RCV)
        Me.GroupControl1.Controls.Add(Me.txt_Show_Price)
        Me.GroupControl1.Controls.Add(Me.Chk_Oln)
        Me.GroupControl1.Controls.Add(Me.Chk_Cash)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_M_RCV)
        Me.GroupControl1.Controls.Add(Me.btn_Save)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.GroupBox2_Cash)
        Me.GroupControl1.Controls.Add(Me.GroupBox1_Oln)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(419, 383)
        Me.GroupControl1.TabIndex = 112
        Me.GroupControl1.Text = " รับชำระเงิน"
        '
        'Txt_Receipt_ID
        '
        Me.Txt_Receipt_ID.Location = New System.Drawing.Point(120, 134)
        Me.Txt_Receipt_ID.Name = "Txt_Receipt_ID"
        Me.Txt_Receipt_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Receipt_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Receipt_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Receipt_ID.Size = New System.Drawing.Size(268, 24)
        Me.Txt_Receipt_ID.TabIndex = 237
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 137)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl1.TabIndex = 236
        Me.LabelControl1.Text = "เลขที่ใบเสร็จ  :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(120, 165)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(268, 25)
        Me.DateTimePicker1.TabIndex = 234
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(67, 172)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl2.TabIndex = 235
        Me.LabelControl2.Text = "วันที่ :"
        '
        'Txt_Print_Receipt
        '
        Me.Txt_Print_Receipt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Print_Receipt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Print_Receipt.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Print_Receipt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Print_Receipt.ForeColor = System.Drawing.Color.Black
        Me.Txt_Print_Receipt.FormattingEnabled = True
        Me.Txt_Print_Receipt.Items.AddRange(New Object() {"กระดาษA4", "กระดาษLable58mm"})
        Me.Txt_Print_Receipt.Location = New System.Drawing.Point(3, 309)
        Me.Txt_Print_Receipt.Name = "Txt_Print_Receipt"
        Me.Txt_Print_Receipt.Size = New System.Drawing.Size(109, 21)
        Me.Txt_Print_Receipt.TabIndex = 233
        Me.Txt_Print_Receipt.Text = "กระดาษA4"
        '
        'Lbl_Bil_id
        '
        Me.Lbl_Bil_id.AutoSize = True
        Me.Lbl_Bil_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_Bil_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Bil_id.ForeColor = System.Drawing.Color.White
        Me.Lbl_Bil_id.Location = New System.Drawing.Point(7, 43)
        Me.Lbl_Bil_id.Name = "Lbl_Bil_id"
        Me.Lbl_Bil_id.Size = New System.Drawing.Size(41, 16)
        Me.Lbl_Bil_id.TabIndex = 223
        Me.Lbl_Bil_id.Text = "Bil_id"
        '
        'Chk_Print_EM_RCV
        '
        Me.Chk_Print_EM_RCV.AutoSize = True
        Me.Chk_Print_EM_RCV.Checked = True
        Me.Chk_Print_EM_RCV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Print_EM_RCV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Print_EM_RCV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Chk_Print_EM_RCV.Location = New System.Drawing.Point(3, 283)
        Me.Chk_Print_EM_RCV.Name = "Chk_Print_EM_RCV"
        Me.Chk_Print_EM_RCV.Size = New System.Drawing.Size(109, 20)
        Me.Chk_Print_EM_RCV.TabIndex = 230
        Me.Chk_Print_EM_RCV.Text = "พิมพ์ชื่อผู้รับเงิน"
        Me.Chk_Print_EM_RCV.UseVisualStyleBackColor = True
        '
        'txt_Show_Price
        '
        Me.txt_Show_Price.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Show_Price.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_Show_Price.Font = New System.Drawing.Font("Tahoma", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Show_Price.ForeColor = System.Drawing.Color.Lime
        Me.txt_Show_Price.Location = New System.Drawing.Point(2, 39)
        Me.txt_Show_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Show_Price.Multiline = True
        Me.txt_Show_Price.Name = "txt_Show_Price"
        Me.txt_Show_Price.ReadOnly = True
        Me.txt_Show_Price.Size = New System.Drawing.Size(415, 54)
        Me.txt_Show_Price.TabIndex = 229
        Me.txt_Show_Price.Text = "0.00"
        Me.txt_Show_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Oln
        '
        Me.Chk_Oln.AutoSize = True
        Me.Chk_Oln.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Chk_Oln.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Oln.Location = New System.Drawing.Point(223, 98)
        Me.Chk_Oln.Name = "Chk_Oln"
        Me.Chk_Oln.Size = New System.Drawing.Size(90, 20)
        Me.Chk_Oln.TabIndex = 226
        Me.Chk_Oln.Text = " 2. เงินโอน"
        Me.Chk_Oln.UseVisualStyleBackColor = True
        '
        'Chk_Cash
        '
        Me.Chk_Cash.AutoSize = True
        Me.Chk_Cash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Chk_Cash.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Cash.Location = New System.Drawing.Point(120, 98)
        Me.Chk_Cash.Name = "Chk_Cash"
        Me.Chk_Cash.Size = New System.Drawing.Size(84, 20)
        Me.Chk_Cash.TabIndex = 225
        Me.Chk_Cash.Text = " 1. เงินสด"
        Me.Chk_Cash.UseVisualStyleBackColor = True
        '
        'Txt_EM_M_RCV
        '
        Me.Txt_EM_M_RCV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_M_RCV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_M_RCV.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_EM_M_RCV.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_M_RCV.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_M_RCV.FormattingEnabled = True
        Me.Txt_EM_M_RCV.Location = New System.Drawing.Point(120, 278)
        Me.Txt_EM_M_RCV.Name = "Txt_EM_M_RCV"
        Me.Txt_EM_M_RCV.Size = New System.Drawing.Size(268, 27)
        Me.Txt_EM_M_RCV.TabIndex = 220
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(120, 320)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(268, 44)
        Me.btn_Save.TabIndex = 217
        Me.btn_Save.Text = "ยืนยันรับชำระ"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(11, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 18)
        Me.Label17.TabIndex = 197
        Me.Label17.Text = "ชำระเงินโดย :"
        '
        'GroupBox2_Cash
        '
        Me.GroupBox2_Cash.Controls.Add(Me.Txt_Thon)
        Me.GroupBox2_Cash.Controls.Add(Me.Txt_Rcv_Cash)
        Me.GroupBox2_Cash.Controls.Add(Me.Label2)
        Me.GroupBox2_Cash.Controls.Add(Me.Label1)
        Me.GroupBox2_Cash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2_Cash.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox2_Cash.Name = "GroupBox2_Cash"
        Me.GroupBox2_Cash.Size = New System.Drawing.Size(402, 80)
        Me.GroupBox2_Cash.TabIndex = 232
        Me.GroupBox2_Cash.TabStop = False
        Me.GroupBox2_Cash.Text = "รับชำระ"
        '
        'Txt_Thon
        '
        Me.Txt_Thon.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Thon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Thon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Thon.Location = New System.Drawing.Point(112, 48)
        Me.Txt_Thon.Name = "Txt_Thon"
        Me.Txt_Thon.ReadOnly = True
        Me.Txt_Thon.Size = New System.Drawing.Size(268, 27)
        Me.Txt_Thon.TabIndex = 231
        Me.Txt_Thon.Text = "0.00"
        Me.Txt_Thon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Rcv_Cash
        '
        Me.Txt_Rcv_Cash.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Rcv_Cash.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Rcv_Cash.Location = New System.Drawing.Point(112, 15)
        Me.Txt_Rcv_Cash.Name = "Txt_Rcv_Cash"
        Me.Txt_Rcv_Cash.Size = New System.Drawing.Size(268, 27)
        Me.Txt_Rcv_Cash.TabIndex = 229
        Me.Txt_Rcv_Cash.Text = "0.00"
        Me.Txt_Rcv_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 16)
        Me.Label2.TabIndex = 230
        Me.Label2.Text = "เงินทอน"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 229
        Me.Label1.Text = "รับเงินสด"
        '
        'GroupBox1_Oln
        '
        Me.GroupBox1_Oln.Controls.Add(Me.Lbl_Book_Bank)
        Me.GroupBox1_Oln.Controls.Add(Me.Txt_Slip_Number)
        Me.GroupBox1_Oln.Controls.Add(Me.Lbl_Slip)
        Me.GroupBox1_Oln.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1_Oln.Location = New System.Drawing.Point(5, 192)
        Me.GroupBox1_Oln.Name = "GroupBox1_Oln"
        Me.GroupBox1_Oln.Size = New System.Drawing.Size(399, 80)
        Me.GroupBox1_Oln.TabIndex = 231
        Me.GroupBox1_Oln.TabStop = False
        Me.GroupBox1_Oln.Text = "ระบุข้อมูลเพิ่มเติม"
        '
        'Lbl_Book_Bank
        '
        Me.Lbl_Book_Bank.AutoSize = True
        Me.Lbl_Book_Bank.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_Bank.Location = New System.Drawing.Point(24, 21)
        Me.Lbl_Book_Bank.Name = "Lbl_Book_Bank"
        Me.Lbl_Book_Bank.Size = New System.Drawing.Size(92, 16)
        Me.Lbl_Book_Bank.TabIndex = 222
        Me.Lbl_Book_Bank.Text = "Lbl_Book_Bank"
        '
        'Txt_Slip_Number
        '
        Me.Txt_Slip_Number.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Slip_Number.Location = New System.Drawing.Point(115, 43)
        Me.Txt_Slip_Number.Name = "Txt_Slip_Number"
        Me.Txt_Slip_Number.Size = New System.Drawing.Size(268, 26)
        Me.Txt_Slip_Number.TabIndex = 227
        Me.Txt_Slip_Number.Text = "-"
        '
        'Lbl_Slip
        '
        Me.Lbl_Slip.AutoSize = True
        Me.Lbl_Slip.Location = New System.Drawing.Point(6, 46)
        Me.Lbl_Slip.Name = "Lbl_Slip"
        Me.Lbl_Slip.Size = New System.Drawing.Size(88, 16)
        Me.Lbl_Slip.TabIndex = 228
        Me.Lbl_Slip.Text = "อ้างอิงสลิปโอน"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'frm_RCV_Money
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 383)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frm_RCV_Money"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "การรับรับชำระ"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Txt_Receipt_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2_Cash.ResumeLayout(False)
        Me.GroupBox2_Cash.PerformLayout()
        Me.GroupBox1_Oln.ResumeLayout(False)
        Me.GroupBox1_Oln.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label17 As Label
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_EM_M_RCV As ComboBox
    Friend WithEvents Lbl_Book_Bank As Label
    Friend WithEvents Lbl_Bil_id As Label
    Friend WithEvents Chk_Oln As CheckBox
    Friend WithEvents Chk_Cash As CheckBox
    Friend WithEvents Lbl_Slip As Label
    Friend WithEvents Txt_Slip_Number As TextBox
    Friend WithEvents txt_Show_Price As TextBox
    Friend WithEvents Chk_Print_EM_RCV As CheckBox
    Friend WithEvents GroupBox2_Cash As GroupBox
    Friend WithEvents GroupBox1_Oln As GroupBox
    Friend WithEvents Txt_Thon As TextBox
    Friend WithEvents Txt_Rcv_Cash As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents Txt_Print_Receipt As ComboBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Receipt_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
