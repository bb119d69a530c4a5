<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Help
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Help))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_install_Driver = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_Regis_OK = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Btn_Open_Manual = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Btn_install_Driver)
        Me.GroupBox1.Location = New System.Drawing.Point(129, 173)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 107)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ติดตั้งไดว์เวอร์ เครื่องอ่านบัตร SmartCard"
        '
        'Btn_install_Driver
        '
        Me.Btn_install_Driver.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_install_Driver.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_install_Driver.Appearance.Options.UseFont = True
        Me.Btn_install_Driver.Appearance.Options.UseForeColor = True
        Me.Btn_install_Driver.Image = CType(resources.GetObject("Btn_install_Driver.Image"), System.Drawing.Image)
        Me.Btn_install_Driver.Location = New System.Drawing.Point(116, 34)
        Me.Btn_install_Driver.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_install_Driver.Name = "Btn_install_Driver"
        Me.Btn_install_Driver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_install_Driver.Size = New System.Drawing.Size(365, 59)
        Me.Btn_install_Driver.TabIndex = 48
        Me.Btn_install_Driver.Text = "ติดตั้งไดว์เวอร์ Smartcart"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_Regis_OK)
        Me.GroupBox2.Location = New System.Drawing.Point(129, 305)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(629, 115)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ลงทะเบียนใช้งานโปรแกรม"
        '
        'btn_Regis_OK
        '
        Me.btn_Regis_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Regis_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Regis_OK.Appearance.Options.UseFont = True
        Me.btn_Regis_OK.Appearance.Options.UseForeColor = True
        Me.btn_Regis_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Regis_OK.Image = CType(resources.GetObject("btn_Regis_OK.Image"), System.Drawing.Image)
        Me.btn_Regis_OK.Location = New System.Drawing.Point(116, 38)
        Me.btn_Regis_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_Regis_OK.Name = "btn_Regis_OK"
        Me.btn_Regis_OK.Size = New System.Drawing.Size(365, 55)
        Me.btn_Regis_OK.TabIndex = 41
        Me.btn_Regis_OK.Text = "ลงทะเบียนขอรับคีย์"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Btn_Open_Manual)
        Me.GroupBox3.Location = New System.Drawing.Point(129, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(629, 107)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "การใช้งานตัวโปรแกรม"
        '
        'Btn_Open_Manual
        '
        Me.Btn_Open_Manual.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Manual.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_Manual.Appearance.Options.UseFont = True
        Me.Btn_Open_Manual.Appearance.Options.UseForeColor = True
        Me.Btn_Open_Manual.Image = CType(resources.GetObject("Btn_Open_Manual.Image"), System.Drawing.Image)
        Me.Btn_Open_Manual.Location = New System.Drawing.Point(116, 34)
        Me.Btn_Open_Manual.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Open_Manual.Name = "Btn_Open_Manual"
        Me.Btn_Open_Manual.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_Open_Manual.Size = New System.Drawing.Size(365, 59)
        Me.Btn_Open_Manual.TabIndex = 48
        Me.Btn_Open_Manual.Text = "ดูการใช้งานโปรแกรม"
        '
        'Frm_Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 457)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Frm_Help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Btn_install_Driver As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btn_Regis_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Btn_Open_Manual As DevExpress.XtraEditors.CheckButton
End Class
