<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Reduction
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
        Me.Txt_Title_Messeg = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Bil_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Remark = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_Price_Reduction = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Bil_ID_Re = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Prd_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Count_Level_ID = New System.Windows.Forms.TextBox()
        Me.Lbl_Count_Level = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type = New System.Windows.Forms.ComboBox()
        Me.Txt_Balanch = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_Bil_ID_Re.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Txt_Title_Messeg
        '
        Me.Txt_Title_Messeg.BackColor = System.Drawing.Color.White
        Me.Txt_Title_Messeg.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Title_Messeg.Font = New System.Drawing.Font("JasmineUPC", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Title_Messeg.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Title_Messeg.Location = New System.Drawing.Point(0, 0)
        Me.Txt_Title_Messeg.Multiline = True
        Me.Txt_Title_Messeg.Name = "Txt_Title_Messeg"
        Me.Txt_Title_Messeg.ReadOnly = True
        Me.Txt_Title_Messeg.Size = New System.Drawing.Size(508, 37)
        Me.Txt_Title_Messeg.TabIndex = 193
        Me.Txt_Title_Messeg.Text = " การปรับยอดเงินต้น"
        Me.Txt_Title_Messeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.Txt_Balanch)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.Combo_Type)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txt_Bil_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Txt_EM_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.Txt_Remark)
        Me.GroupControl1.Controls.Add(Me.Txt_Prd_Price_Reduction)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Bil_ID_Re)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.Txt_Prd_Price)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.txt_Count_Level_ID)
        Me.GroupControl1.Controls.Add(Me.Lbl_Count_Level)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 37)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(508, 389)
        Me.GroupControl1.TabIndex = 194
        Me.GroupControl1.Text = "1. เงินต้น"
        '
        'txt_Bil_ID
        '
        Me.txt_Bil_ID.BackColor = System.Drawing.Color.White
        Me.txt_Bil_ID.Enabled = False
        Me.txt_Bil_ID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Bil_ID.ForeColor = System.Drawing.Color.Blue
        Me.txt_Bil_ID.Location = New System.Drawing.Point(127, 59)
        Me.txt_Bil_ID.Name = "txt_Bil_ID"
        Me.txt_Bil_ID.ReadOnly = True
        Me.txt_Bil_ID.Size = New System.Drawing.Size(330, 27)
        Me.txt_Bil_ID.TabIndex = 199
        Me.txt_Bil_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(32, 64)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl4.TabIndex = 198
        Me.LabelControl4.Text = "เลขที่สัญญา :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(40, 340)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl3.TabIndex = 196
        Me.LabelControl3.Text = "ผู้ทำรายการ  :"
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_Name.BackColor = System.Drawing.Color.White
        Me.Txt_EM_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_Name.FormattingEnabled = True
        Me.Txt_EM_Name.Location = New System.Drawing.Point(127, 336)
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New System.Drawing.Size(330, 25)
        Me.Txt_EM_Name.TabIndex = 197
        Me.Txt_EM_Name.Text = "-"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(53, 309)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl24.TabIndex = 194
        Me.LabelControl24.Text = "หมายเหตุ  :"
        '
        'Txt_Remark
        '
        Me.Txt_Remark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Remark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Remark.BackColor = System.Drawing.Color.White
        Me.Txt_Remark.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Remark.ForeColor = System.Drawing.Color.Black
        Me.Txt_Remark.FormattingEnabled = True
        Me.Txt_Remark.Location = New System.Drawing.Point(127, 305)
        Me.Txt_Remark.Name = "Txt_Remark"
        Me.Txt_Remark.Size = New System.Drawing.Size(330, 25)
        Me.Txt_Remark.TabIndex = 195
        '
        'Txt_Prd_Price_Reduction
        '
        Me.Txt_Prd_Price_Reduction.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Price_Reduction.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price_Reduction.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Prd_Price_Reduction.Location = New System.Drawing.Point(127, 229)
        Me.Txt_Prd_Price_Reduction.Name = "Txt_Prd_Price_Reduction"
        Me.Txt_Prd_Price_Reduction.Size = New System.Drawing.Size(330, 34)
        Me.Txt_Prd_Price_Reduction.TabIndex = 193
        Me.Txt_Prd_Price_Reduction.Text = "0.00"
        Me.Txt_Prd_Price_Reduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl1.Location = New System.Drawing.Point(38, 240)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl1.TabIndex = 192
        Me.LabelControl1.Text = "ปรับเงินต้น  :"
        '
        'txt_Bil_ID_Re
        '
        Me.txt_Bil_ID_Re.Enabled = False
        Me.txt_Bil_ID_Re.Location = New System.Drawing.Point(127, 92)
        Me.txt_Bil_ID_Re.Name = "txt_Bil_ID_Re"
        Me.txt_Bil_ID_Re.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txt_Bil_ID_Re.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Bil_ID_Re.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_Bil_ID_Re.Properties.Appearance.Options.UseBackColor = True
        Me.txt_Bil_ID_Re.Properties.Appearance.Options.UseFont = True
        Me.txt_Bil_ID_Re.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Bil_ID_Re.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Bil_ID_Re.Size = New System.Drawing.Size(330, 26)
        Me.txt_Bil_ID_Re.TabIndex = 191
        Me.txt_Bil_ID_Re.ToolTip = "สร้างเลขบิล"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(54, 96)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl2.TabIndex = 190
        Me.LabelControl2.Text = "เลขที่บิล :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl8.Location = New System.Drawing.Point(21, 130)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl8.TabIndex = 189
        Me.LabelControl8.Text = "วันที่เข้าบริการ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(127, 124)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(330, 25)
        Me.DateTimePicker1.TabIndex = 188
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Prd_Price.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Prd_Price.Location = New System.Drawing.Point(127, 191)
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.ReadOnly = True
        Me.Txt_Prd_Price.Size = New System.Drawing.Size(330, 30)
        Me.Txt_Prd_Price.TabIndex = 186
        Me.Txt_Prd_Price.Text = "0.00"
        Me.Txt_Prd_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl14.Location = New System.Drawing.Point(62, 199)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl14.TabIndex = 185
        Me.LabelControl14.Text = "เงินต้น  :"
        '
        'txt_Count_Level_ID
        '
        Me.txt_Count_Level_ID.BackColor = System.Drawing.Color.White
        Me.txt_Count_Level_ID.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Count_Level_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Count_Level_ID.Location = New System.Drawing.Point(127, 155)
        Me.txt_Count_Level_ID.Name = "txt_Count_Level_ID"
        Me.txt_Count_Level_ID.ReadOnly = True
        Me.txt_Count_Level_ID.Size = New System.Drawing.Size(330, 30)
        Me.txt_Count_Level_ID.TabIndex = 184
        Me.txt_Count_Level_ID.Text = "1"
        Me.txt_Count_Level_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Count_Level
        '
        Me.Lbl_Count_Level.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Count_Level.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_Count_Level.Appearance.Options.UseFont = True
        Me.Lbl_Count_Level.Appearance.Options.UseForeColor = True
        Me.Lbl_Count_Level.Location = New System.Drawing.Point(35, 162)
        Me.Lbl_Count_Level.Name = "Lbl_Count_Level"
        Me.Lbl_Count_Level.Size = New System.Drawing.Size(81, 18)
        Me.Lbl_Count_Level.TabIndex = 183
        Me.Lbl_Count_Level.Text = "ประจำงวดที่ :"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_OK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 426)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(508, 71)
        Me.Panel1.TabIndex = 195
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.ImageOptions.Image = My.Resources.Resources.accounting_32x32
        Me.Btn_OK.Location = New System.Drawing.Point(188, 16)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(176, 40)
        Me.Btn_OK.TabIndex = 161
        Me.Btn_OK.Text = "ยืนยันรายการ"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl5.Location = New System.Drawing.Point(55, 31)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl5.TabIndex = 200
        Me.LabelControl5.Text = "การปรับ  :"
        '
        'Combo_Type
        '
        Me.Combo_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type.BackColor = System.Drawing.Color.White
        Me.Combo_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Type.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Type.ForeColor = System.Drawing.Color.Blue
        Me.Combo_Type.FormattingEnabled = True
        Me.Combo_Type.Location = New System.Drawing.Point(127, 28)
        Me.Combo_Type.Name = "Combo_Type"
        Me.Combo_Type.Size = New System.Drawing.Size(330, 25)
        Me.Combo_Type.TabIndex = 201
        '
        'Txt_Balanch
        '
        Me.Txt_Balanch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Balanch.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Balanch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Balanch.Location = New System.Drawing.Point(127, 269)
        Me.Txt_Balanch.Name = "Txt_Balanch"
        Me.Txt_Balanch.ReadOnly = True
        Me.Txt_Balanch.Size = New System.Drawing.Size(330, 30)
        Me.Txt_Balanch.TabIndex = 203
        Me.Txt_Balanch.Text = "0.00"
        Me.Txt_Balanch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl6.Location = New System.Drawing.Point(13, 277)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl6.TabIndex = 202
        Me.LabelControl6.Text = "เงินต้นคงเหลือ  :"
        '
        'frm_Reduction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 497)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Txt_Title_Messeg)
        Me.Name = "frm_Reduction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " การลดเงินต้น"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_Bil_ID_Re.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_Title_Messeg As TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Txt_Prd_Price As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Count_Level_ID As TextBox
    Friend WithEvents Lbl_Count_Level As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Bil_ID_Re As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Txt_Prd_Price_Reduction As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Remark As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_Name As ComboBox
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Bil_ID As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Type As ComboBox
    Friend WithEvents Txt_Balanch As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
