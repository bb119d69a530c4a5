<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Report_Select_show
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
        Me.GroupBox1_Day = New System.Windows.Forms.GroupBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2_DL_Name = New System.Windows.Forms.GroupBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_DL_Name = New System.Windows.Forms.ComboBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Show_Report = New System.Windows.Forms.Button()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name = New System.Windows.Forms.ComboBox()
        Me.GroupBox3_Shop_Name = New System.Windows.Forms.GroupBox()
        Me.GroupBox1_Day.SuspendLayout()
        Me.GroupBox2_DL_Name.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox3_Shop_Name.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(595, 37)
        Me.Lbl_Title.TabIndex = 49
        Me.Lbl_Title.Text = "แสดงรายงาน"
        Me.Lbl_Title.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1_Day
        '
        Me.GroupBox1_Day.Controls.Add(Me.LabelControl3)
        Me.GroupBox1_Day.Controls.Add(Me.LabelControl2)
        Me.GroupBox1_Day.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1_Day.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1_Day.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1_Day.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1_Day.Location = New System.Drawing.Point(0, 37)
        Me.GroupBox1_Day.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1_Day.Name = "GroupBox1_Day"
        Me.GroupBox1_Day.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1_Day.Size = New System.Drawing.Size(595, 66)
        Me.GroupBox1_Day.TabIndex = 50
        Me.GroupBox1_Day.TabStop = False
        Me.GroupBox1_Day.Text = "เลือกเงื่อนใขการกรองข้อมูล"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(326, 36)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl3.TabIndex = 71
        Me.LabelControl3.Text = "ถึงวันที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(57, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 70
        Me.LabelControl2.Text = "จากวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(372, 30)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker2.TabIndex = 69
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(114, 30)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(207, 25)
        Me.DateTimePicker1.TabIndex = 68
        '
        'GroupBox2_DL_Name
        '
        Me.GroupBox2_DL_Name.Controls.Add(Me.LabelControl1)
        Me.GroupBox2_DL_Name.Controls.Add(Me.Txt_DL_Name)
        Me.GroupBox2_DL_Name.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2_DL_Name.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2_DL_Name.Location = New System.Drawing.Point(0, 103)
        Me.GroupBox2_DL_Name.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2_DL_Name.Name = "GroupBox2_DL_Name"
        Me.GroupBox2_DL_Name.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2_DL_Name.Size = New System.Drawing.Size(595, 50)
        Me.GroupBox2_DL_Name.TabIndex = 51
        Me.GroupBox2_DL_Name.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(32, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl1.TabIndex = 221
        Me.LabelControl1.Text = "ผู้จำหน่าย :"
        '
        'Txt_DL_Name
        '
        Me.Txt_DL_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_DL_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_DL_Name.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_DL_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DL_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_DL_Name.FormattingEnabled = True
        Me.Txt_DL_Name.Location = New System.Drawing.Point(114, 15)
        Me.Txt_DL_Name.Name = "Txt_DL_Name"
        Me.Txt_DL_Name.Size = New System.Drawing.Size(458, 26)
        Me.Txt_DL_Name.TabIndex = 220
        Me.Txt_DL_Name.Text = "ทั้งหมด"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Show_Report)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 209)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(595, 56)
        Me.PanelControl1.TabIndex = 54
        '
        'Btn_Show_Report
        '
        Me.Btn_Show_Report.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show_Report.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Show_Report.Image = My.Resources.Resources.Btn_Show_Report_50
        Me.Btn_Show_Report.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Show_Report.Location = New System.Drawing.Point(184, 5)
        Me.Btn_Show_Report.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_Show_Report.Name = "Btn_Show_Report"
        Me.Btn_Show_Report.Size = New System.Drawing.Size(290, 43)
        Me.Btn_Show_Report.TabIndex = 50
        Me.Btn_Show_Report.Text = "แสดงรายงาน"
        Me.Btn_Show_Report.UseVisualStyleBackColor = True
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(28, 19)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl7.TabIndex = 215
        Me.LabelControl7.Text = "ร้าน/สาขา :"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Shop_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Shop_Name.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_Shop_Name.FormattingEnabled = True
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(111, 15)
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(461, 26)
        Me.Txt_Shop_Name.TabIndex = 214
        Me.Txt_Shop_Name.Text = "ทั้งหมด"
        '
        'GroupBox3_Shop_Name
        '
        Me.GroupBox3_Shop_Name.Controls.Add(Me.Txt_Shop_Name)
        Me.GroupBox3_Shop_Name.Controls.Add(Me.LabelControl7)
        Me.GroupBox3_Shop_Name.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3_Shop_Name.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3_Shop_Name.Location = New System.Drawing.Point(0, 153)
        Me.GroupBox3_Shop_Name.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3_Shop_Name.Name = "GroupBox3_Shop_Name"
        Me.GroupBox3_Shop_Name.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3_Shop_Name.Size = New System.Drawing.Size(595, 56)
        Me.GroupBox3_Shop_Name.TabIndex = 216
        Me.GroupBox3_Shop_Name.TabStop = False
        '
        'frm_Report_Select_show
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 272)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupBox3_Shop_Name)
        Me.Controls.Add(Me.GroupBox2_DL_Name)
        Me.Controls.Add(Me.GroupBox1_Day)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Report_Select_show"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ตั้งค่าการกรองข้อมูล"
        Me.GroupBox1_Day.ResumeLayout(False)
        Me.GroupBox1_Day.PerformLayout()
        Me.GroupBox2_DL_Name.ResumeLayout(False)
        Me.GroupBox2_DL_Name.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox3_Shop_Name.ResumeLayout(False)
        Me.GroupBox3_Shop_Name.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1_Day As GroupBox
    Friend WithEvents GroupBox2_DL_Name As GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Show_Report As Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_DL_Name As ComboBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Name As ComboBox
    Friend WithEvents GroupBox3_Shop_Name As GroupBox
End Class
