<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CamCapture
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CamCapture))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Open = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_OK_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Shuter_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.Button_Connect = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_FrameSize = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Devices = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Open)
        Me.PanelControl1.Controls.Add(Me.Btn_OK_Pic)
        Me.PanelControl1.Controls.Add(Me.Btn_Shuter_Pic)
        Me.PanelControl1.Controls.Add(Me.Button_Connect)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.ComboBox_FrameSize)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.ComboBox_Devices)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(741, 112)
        Me.PanelControl1.TabIndex = 0
        '
        'Lbl_Open
        '
        Me.Lbl_Open.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Open.Location = New System.Drawing.Point(12, 0)
        Me.Lbl_Open.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Open.Name = "Lbl_Open"
        Me.Lbl_Open.Size = New System.Drawing.Size(68, 19)
        Me.Lbl_Open.TabIndex = 121
        Me.Lbl_Open.Text = "Lbl_Open"
        Me.Lbl_Open.Visible = False
        '
        'Btn_OK_Pic
        '
        Me.Btn_OK_Pic.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btn_OK_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_OK_Pic.Appearance.Options.UseFont = True
        Me.Btn_OK_Pic.Appearance.Options.UseForeColor = True
        Me.Btn_OK_Pic.Enabled = False
        Me.Btn_OK_Pic.Image = CType(resources.GetObject("Btn_OK_Pic.Image"), System.Drawing.Image)
        Me.Btn_OK_Pic.Location = New System.Drawing.Point(585, 56)
        Me.Btn_OK_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_OK_Pic.Name = "Btn_OK_Pic"
        Me.Btn_OK_Pic.Size = New System.Drawing.Size(140, 49)
        Me.Btn_OK_Pic.TabIndex = 120
        Me.Btn_OK_Pic.Text = "ตกลง"
        '
        'Btn_Shuter_Pic
        '
        Me.Btn_Shuter_Pic.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btn_Shuter_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Shuter_Pic.Appearance.Options.UseFont = True
        Me.Btn_Shuter_Pic.Appearance.Options.UseForeColor = True
        Me.Btn_Shuter_Pic.Image = CType(resources.GetObject("Btn_Shuter_Pic.Image"), System.Drawing.Image)
        Me.Btn_Shuter_Pic.Location = New System.Drawing.Point(422, 56)
        Me.Btn_Shuter_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Shuter_Pic.Name = "Btn_Shuter_Pic"
        Me.Btn_Shuter_Pic.Size = New System.Drawing.Size(157, 49)
        Me.Btn_Shuter_Pic.TabIndex = 119
        Me.Btn_Shuter_Pic.Text = "จับภาพ"
        '
        'Button_Connect
        '
        Me.Button_Connect.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button_Connect.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Button_Connect.Appearance.Options.UseFont = True
        Me.Button_Connect.Appearance.Options.UseForeColor = True
        Me.Button_Connect.Image = CType(resources.GetObject("Button_Connect.Image"), System.Drawing.Image)
        Me.Button_Connect.Location = New System.Drawing.Point(422, 6)
        Me.Button_Connect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Connect.Name = "Button_Connect"
        Me.Button_Connect.Size = New System.Drawing.Size(303, 42)
        Me.Button_Connect.TabIndex = 118
        Me.Button_Connect.Text = "เชื่อมต่อกล้อง"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(32, 68)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 21)
        Me.LabelControl1.TabIndex = 116
        Me.LabelControl1.Text = "ขนาดเฟรม :"
        '
        'ComboBox_FrameSize
        '
        Me.ComboBox_FrameSize.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_FrameSize.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_FrameSize.BackColor = System.Drawing.Color.White
        Me.ComboBox_FrameSize.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_FrameSize.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_FrameSize.FormattingEnabled = True
        Me.ComboBox_FrameSize.Location = New System.Drawing.Point(122, 63)
        Me.ComboBox_FrameSize.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_FrameSize.Name = "ComboBox_FrameSize"
        Me.ComboBox_FrameSize.Size = New System.Drawing.Size(284, 30)
        Me.ComboBox_FrameSize.TabIndex = 117
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(31, 18)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 21)
        Me.LabelControl10.TabIndex = 114
        Me.LabelControl10.Text = "เลือกกล้อง :"
        '
        'ComboBox_Devices
        '
        Me.ComboBox_Devices.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Devices.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Devices.BackColor = System.Drawing.Color.White
        Me.ComboBox_Devices.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_Devices.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Devices.FormattingEnabled = True
        Me.ComboBox_Devices.Location = New System.Drawing.Point(122, 13)
        Me.ComboBox_Devices.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_Devices.Name = "ComboBox_Devices"
        Me.ComboBox_Devices.Size = New System.Drawing.Size(284, 30)
        Me.ComboBox_Devices.TabIndex = 115
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Location = New System.Drawing.Point(19, 125)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(706, 452)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CamCapture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 592)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CamCapture"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CamCapture"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox_FrameSize As ComboBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox_Devices As ComboBox
    Friend WithEvents Btn_Shuter_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Button_Connect As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Btn_OK_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Open As DevExpress.XtraEditors.LabelControl
End Class
