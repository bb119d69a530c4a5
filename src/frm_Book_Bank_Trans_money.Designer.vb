<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Book_Bank_Trans_money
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_TransID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Money_Balance = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_ID_1 = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Name_1 = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Memmo = New System.Windows.Forms.TextBox()
        Me.Txt_Book_ID_2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.btn_confrim = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Money_Trans = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Name_2 = New System.Windows.Forms.TextBox()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Txt_Book_ID_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(551, 25)
        Me.Lbl_Title.TabIndex = 56
        Me.Lbl_Title.Text = "โอนยอดเงินระหว่างบัญชี"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.undo_32x321
        Me.GroupControl1.Controls.Add(Me.Lbl_TransID)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.Txt_Money_Balance)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.Txt_Book_ID_1)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.Txt_Book_Name_1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 25)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(551, 145)
        Me.GroupControl1.TabIndex = 57
        Me.GroupControl1.Text = "1. สมุดบัญชีต้นทาง (โอนออก)"
        '
        'Lbl_TransID
        '
        Me.Lbl_TransID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TransID.Appearance.Options.UseFont = True
        Me.Lbl_TransID.Location = New System.Drawing.Point(9, 50)
        Me.Lbl_TransID.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_TransID.Name = "Lbl_TransID"
        Me.Lbl_TransID.Size = New System.Drawing.Size(45, 16)
        Me.Lbl_TransID.TabIndex = 203
        Me.Lbl_TransID.Text = "TransID"
        Me.Lbl_TransID.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(35, 110)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 18)
        Me.LabelControl1.TabIndex = 176
        Me.LabelControl1.Text = "ยอดคงเหลือ :"
        '
        'Txt_Money_Balance
        '
        Me.Txt_Money_Balance.BackColor = System.Drawing.Color.White
        Me.Txt_Money_Balance.Enabled = False
        Me.Txt_Money_Balance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money_Balance.Location = New System.Drawing.Point(139, 107)
        Me.Txt_Money_Balance.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Money_Balance.Name = "Txt_Money_Balance"
        Me.Txt_Money_Balance.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Money_Balance.TabIndex = 177
        Me.Txt_Money_Balance.Text = "0.00"
        Me.Txt_Money_Balance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(64, 50)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl12.TabIndex = 174
        Me.LabelControl12.Text = "เลขบัญชี :"
        '
        'Txt_Book_ID_1
        '
        Me.Txt_Book_ID_1.BackColor = System.Drawing.Color.White
        Me.Txt_Book_ID_1.Enabled = False
        Me.Txt_Book_ID_1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID_1.Location = New System.Drawing.Point(139, 45)
        Me.Txt_Book_ID_1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Book_ID_1.Name = "Txt_Book_ID_1"
        Me.Txt_Book_ID_1.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Book_ID_1.TabIndex = 175
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(69, 82)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl11.TabIndex = 172
        Me.LabelControl11.Text = "ชื่อบัญชี :"
        '
        'Txt_Book_Name_1
        '
        Me.Txt_Book_Name_1.BackColor = System.Drawing.Color.White
        Me.Txt_Book_Name_1.Enabled = False
        Me.Txt_Book_Name_1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_Name_1.Location = New System.Drawing.Point(139, 76)
        Me.Txt_Book_Name_1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Book_Name_1.Name = "Txt_Book_Name_1"
        Me.Txt_Book_Name_1.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Book_Name_1.TabIndex = 173
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Green
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.redo_32x32
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.Txt_Memmo)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_ID_2)
        Me.GroupControl2.Controls.Add(Me.btn_confrim)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.Txt_Money_Trans)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_Name_2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 170)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(551, 327)
        Me.GroupControl2.TabIndex = 58
        Me.GroupControl2.Text = "2. สมุดบัญชีปลายทาง (รับโอน)"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(38, 183)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl6.TabIndex = 202
        Me.LabelControl6.Text = "บันทึกความจำ :"
        '
        'Txt_Memmo
        '
        Me.Txt_Memmo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Memmo.Location = New System.Drawing.Point(139, 178)
        Me.Txt_Memmo.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Memmo.Multiline = True
        Me.Txt_Memmo.Name = "Txt_Memmo"
        Me.Txt_Memmo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Memmo.Size = New System.Drawing.Size(362, 72)
        Me.Txt_Memmo.TabIndex = 203
        '
        'Txt_Book_ID_2
        '
        Me.Txt_Book_ID_2.Location = New System.Drawing.Point(139, 84)
        Me.Txt_Book_ID_2.Name = "Txt_Book_ID_2"
        Me.Txt_Book_ID_2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID_2.Properties.Appearance.Options.UseFont = True
        Me.Txt_Book_ID_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Book_ID_2.Size = New System.Drawing.Size(363, 24)
        Me.Txt_Book_ID_2.TabIndex = 201
        '
        'btn_confrim
        '
        Me.btn_confrim.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confrim.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confrim.Appearance.Options.UseFont = True
        Me.btn_confrim.Appearance.Options.UseForeColor = True
        Me.btn_confrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confrim.ImageOptions.Image = My.Resources.Resources.redo_32x32
        Me.btn_confrim.Location = New System.Drawing.Point(315, 274)
        Me.btn_confrim.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_confrim.Name = "btn_confrim"
        Me.btn_confrim.Size = New System.Drawing.Size(187, 40)
        Me.btn_confrim.TabIndex = 200
        Me.btn_confrim.Text = "ยืนยันการโอน"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(66, 58)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl5.TabIndex = 185
        Me.LabelControl5.Text = "วันที่โอน :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(139, 52)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(362, 26)
        Me.DateTimePicker1.TabIndex = 184
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(48, 149)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl2.TabIndex = 182
        Me.LabelControl2.Text = "ยอดที่โอน :"
        '
        'Txt_Money_Trans
        '
        Me.Txt_Money_Trans.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money_Trans.Location = New System.Drawing.Point(139, 146)
        Me.Txt_Money_Trans.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Money_Trans.Name = "Txt_Money_Trans"
        Me.Txt_Money_Trans.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Money_Trans.TabIndex = 183
        Me.Txt_Money_Trans.Text = "0.00"
        Me.Txt_Money_Trans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(64, 89)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl3.TabIndex = 180
        Me.LabelControl3.Text = "เลขบัญชี :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(69, 119)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl4.TabIndex = 178
        Me.LabelControl4.Text = "ชื่อบัญชี :"
        '
        'Txt_Book_Name_2
        '
        Me.Txt_Book_Name_2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_Name_2.Location = New System.Drawing.Point(139, 114)
        Me.Txt_Book_Name_2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Book_Name_2.Name = "Txt_Book_Name_2"
        Me.Txt_Book_Name_2.Size = New System.Drawing.Size(362, 26)
        Me.Txt_Book_Name_2.TabIndex = 179
        '
        'frm_Book_Bank_Trans_money
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 497)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Book_Bank_Trans_money"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "โอนยอดเงินระหว่างบัญชี"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.Txt_Book_ID_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_ID_1 As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Name_1 As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Money_Balance As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Money_Trans As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Name_2 As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents btn_confrim As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Book_ID_2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Memmo As TextBox
    Friend WithEvents Lbl_TransID As DevExpress.XtraEditors.LabelControl
End Class
