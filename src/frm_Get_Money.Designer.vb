<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Get_Money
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Radio_Cash = New System.Windows.Forms.RadioButton()
        Me.Radio_Tranfer = New System.Windows.Forms.RadioButton()
        Me.Btn_confirm_money = New DevExpress.XtraEditors.SimpleButton()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Txt_Change = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Txt_Get_money = New System.Windows.Forms.TextBox()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(413, 25)
        Me.Lbl_Title.TabIndex = 51
        Me.Lbl_Title.Text = "รับชำระเงินสด-โอน"
        '
        'Radio_Cash
        '
        Me.Radio_Cash.AutoSize = True
        Me.Radio_Cash.Checked = True
        Me.Radio_Cash.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Cash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Radio_Cash.Image = My.Resources.Resources.accounting_16x16
        Me.Radio_Cash.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Radio_Cash.Location = New System.Drawing.Point(63, 16)
        Me.Radio_Cash.Name = "Radio_Cash"
        Me.Radio_Cash.Size = New System.Drawing.Size(98, 22)
        Me.Radio_Cash.TabIndex = 52
        Me.Radio_Cash.TabStop = True
        Me.Radio_Cash.Text = "   1. เงินสด"
        Me.Radio_Cash.UseVisualStyleBackColor = True
        '
        'Radio_Tranfer
        '
        Me.Radio_Tranfer.AutoSize = True
        Me.Radio_Tranfer.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Tranfer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Radio_Tranfer.Image = My.Resources.Resources.drilldown_16x16
        Me.Radio_Tranfer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Radio_Tranfer.Location = New System.Drawing.Point(195, 16)
        Me.Radio_Tranfer.Name = "Radio_Tranfer"
        Me.Radio_Tranfer.Size = New System.Drawing.Size(105, 22)
        Me.Radio_Tranfer.TabIndex = 53
        Me.Radio_Tranfer.Text = "   2. เงินโอน"
        Me.Radio_Tranfer.UseVisualStyleBackColor = True
        '
        'Btn_confirm_money
        '
        Me.Btn_confirm_money.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_confirm_money.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_confirm_money.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_confirm_money.Appearance.Options.UseFont = True
        Me.Btn_confirm_money.Appearance.Options.UseForeColor = True
        Me.Btn_confirm_money.ImageOptions.Image = My.Resources.Resources.accounting_32x32
        Me.Btn_confirm_money.Location = New System.Drawing.Point(113, 9)
        Me.Btn_confirm_money.Name = "Btn_confirm_money"
        Me.Btn_confirm_money.Size = New System.Drawing.Size(172, 40)
        Me.Btn_confirm_money.TabIndex = 54
        Me.Btn_confirm_money.Text = "ยืนยันรับชำระ"
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage1)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage2)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(0, 139)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2})
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage2
        Me.NavigationFrame1.Size = New System.Drawing.Size(413, 121)
        Me.NavigationFrame1.TabIndex = 55
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "NavigationPage1"
        Me.NavigationPage1.Controls.Add(Me.GroupBox5)
        Me.NavigationPage1.Controls.Add(Me.GroupBox4)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(413, 121)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Txt_Change)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 60)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(413, 60)
        Me.GroupBox5.TabIndex = 45
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "เงินทอน"
        '
        'Txt_Change
        '
        Me.Txt_Change.BackColor = System.Drawing.Color.White
        Me.Txt_Change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Change.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Change.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_Change.Location = New System.Drawing.Point(3, 19)
        Me.Txt_Change.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Change.Multiline = True
        Me.Txt_Change.Name = "Txt_Change"
        Me.Txt_Change.ReadOnly = True
        Me.Txt_Change.Size = New System.Drawing.Size(407, 38)
        Me.Txt_Change.TabIndex = 43
        Me.Txt_Change.Text = "0.00"
        Me.Txt_Change.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Txt_Get_money)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(413, 60)
        Me.GroupBox4.TabIndex = 44
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "รับเงินมา"
        '
        'Txt_Get_money
        '
        Me.Txt_Get_money.BackColor = System.Drawing.Color.White
        Me.Txt_Get_money.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Get_money.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Get_money.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Get_money.Location = New System.Drawing.Point(3, 17)
        Me.Txt_Get_money.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Get_money.Multiline = True
        Me.Txt_Get_money.Name = "Txt_Get_money"
        Me.Txt_Get_money.Size = New System.Drawing.Size(407, 40)
        Me.Txt_Get_money.TabIndex = 43
        Me.Txt_Get_money.Text = "0.00"
        Me.Txt_Get_money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "NavigationPage2"
        Me.NavigationPage2.Controls.Add(Me.Label1)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(413, 121)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Salmon
        Me.Label1.Location = New System.Drawing.Point(132, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "** กดยืนยันได้เลย**"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Radio_Tranfer)
        Me.GroupBox1.Controls.Add(Me.Radio_Cash)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(413, 44)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "การชำระ"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_confirm_money)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 260)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(413, 61)
        Me.Panel1.TabIndex = 59
        '
        'txt_Total_Price
        '
        Me.txt_Total_Price.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Total_Price.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Total_Price.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Price.ForeColor = System.Drawing.Color.Lime
        Me.txt_Total_Price.Location = New System.Drawing.Point(3, 19)
        Me.txt_Total_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Total_Price.Multiline = True
        Me.txt_Total_Price.Name = "txt_Total_Price"
        Me.txt_Total_Price.ReadOnly = True
        Me.txt_Total_Price.Size = New System.Drawing.Size(407, 48)
        Me.txt_Total_Price.TabIndex = 43
        Me.txt_Total_Price.Text = "0.00"
        Me.txt_Total_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_Total_Price)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 69)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(413, 70)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รวมจำนวนเงิน"
        '
        'frm_Get_Money
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 321)
        Me.Controls.Add(Me.NavigationFrame1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Get_Money"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รับชำระเงินสด-เงินโอน"
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.NavigationPage2.ResumeLayout(False)
        Me.NavigationPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Radio_Cash As RadioButton
    Friend WithEvents Radio_Tranfer As RadioButton
    Friend WithEvents Btn_confirm_money As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavigationFrame1 As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txt_Total_Price As TextBox
    Friend WithEvents Txt_Change As TextBox
    Friend WithEvents Txt_Get_money As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label1 As Label
End Class
