<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Filter_Select_Report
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Filter_Select_Report))
        Me.PanelControl1_Day = New DevExpress.XtraEditors.PanelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Username = New System.Windows.Forms.ComboBox()
        Me.Lbl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Title = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1_Day, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1_Day.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1_Day
        '
        Me.PanelControl1_Day.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1_Day.Controls.Add(Me.Label6)
        Me.PanelControl1_Day.Controls.Add(Me.Label1)
        Me.PanelControl1_Day.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl1_Day.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1_Day.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl1_Day.Name = "PanelControl1_Day"
        Me.PanelControl1_Day.Size = New System.Drawing.Size(673, 46)
        Me.PanelControl1_Day.TabIndex = 160
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(106, 7)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(222, 29)
        Me.DateTimePicker1.TabIndex = 148
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(342, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 150
        Me.Label6.Text = "ถึงวันที่"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(25, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "จากวันที่ :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(404, 7)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(227, 29)
        Me.DateTimePicker2.TabIndex = 149
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Txt_Username)
        Me.PanelControl1.Controls.Add(Me.Lbl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 102)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(673, 48)
        Me.PanelControl1.TabIndex = 161
        '
        'Txt_Username
        '
        Me.Txt_Username.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Username.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Username.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Username.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Username.ForeColor = System.Drawing.Color.Black
        Me.Txt_Username.FormattingEnabled = True
        Me.Txt_Username.Location = New System.Drawing.Point(106, 7)
        Me.Txt_Username.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Username.Name = "Txt_Username"
        Me.Txt_Username.Size = New System.Drawing.Size(527, 30)
        Me.Txt_Username.TabIndex = 143
        Me.Txt_Username.Text = "ทั้งหมด"
        '
        'Lbl5
        '
        Me.Lbl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl5.Location = New System.Drawing.Point(12, 12)
        Me.Lbl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(82, 19)
        Me.Lbl5.TabIndex = 144
        Me.Lbl5.Text = "Username :"
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("JasmineUPC", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.Image = CType(resources.GetObject("Btn_OK.Image"), System.Drawing.Image)
        Me.Btn_OK.Location = New System.Drawing.Point(184, 157)
        Me.Btn_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(321, 43)
        Me.Btn_OK.TabIndex = 162
        Me.Btn_OK.Text = "แสดงรายงาน"
        '
        'txt_Title
        '
        Me.txt_Title.BackColor = System.Drawing.Color.DimGray
        Me.txt_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_Title.Font = New System.Drawing.Font("JasmineUPC", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Title.ForeColor = System.Drawing.SystemColors.Info
        Me.txt_Title.Location = New System.Drawing.Point(0, 0)
        Me.txt_Title.Name = "txt_Title"
        Me.txt_Title.Size = New System.Drawing.Size(673, 56)
        Me.txt_Title.TabIndex = 163
        Me.txt_Title.Text = "เลือกเงื่นไขตามชื่อ"
        Me.txt_Title.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_Filter_Select_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 213)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl1_Day)
        Me.Controls.Add(Me.txt_Title)
        Me.Controls.Add(Me.Btn_OK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Filter_Select_Report"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " เลือการกรองดูข้อมูล"
        CType(Me.PanelControl1_Day, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1_Day.ResumeLayout(False)
        Me.PanelControl1_Day.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1_Day As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Username As ComboBox
    Friend WithEvents Lbl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Title As TextBox
End Class
