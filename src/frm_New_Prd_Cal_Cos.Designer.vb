<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Prd_Cal_Cos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Prd_Cal_Cos))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btn_Ad_Save_Reciview = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Ad_Save_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Cos = New System.Windows.Forms.TextBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cos_6 = New System.Windows.Forms.TextBox()
        Me.btn_Refrest = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Cos_5 = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cos_4 = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cos_3 = New System.Windows.Forms.TextBox()
        Me.txt_Cos_1 = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cos_2 = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Prd_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Prd_Name = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(994, 187)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btn_Ad_Save_Reciview)
        Me.GroupControl2.Controls.Add(Me.btn_Ad_Save_Prd)
        Me.GroupControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(970, 164)
        Me.GroupControl2.TabIndex = 38
        Me.GroupControl2.Text = "ราคาต้นทุนสินค้า"
        '
        'btn_Ad_Save_Reciview
        '
        Me.btn_Ad_Save_Reciview.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ad_Save_Reciview.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Ad_Save_Reciview.Appearance.Options.UseFont = True
        Me.btn_Ad_Save_Reciview.Appearance.Options.UseForeColor = True
        Me.btn_Ad_Save_Reciview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Ad_Save_Reciview.Image = CType(resources.GetObject("btn_Ad_Save_Reciview.Image"), System.Drawing.Image)
        Me.btn_Ad_Save_Reciview.Location = New System.Drawing.Point(478, 129)
        Me.btn_Ad_Save_Reciview.Name = "btn_Ad_Save_Reciview"
        Me.btn_Ad_Save_Reciview.Size = New System.Drawing.Size(123, 24)
        Me.btn_Ad_Save_Reciview.TabIndex = 51
        Me.btn_Ad_Save_Reciview.Text = "ตกลง ยืนยันราคา"
        Me.btn_Ad_Save_Reciview.Visible = False
        '
        'btn_Ad_Save_Prd
        '
        Me.btn_Ad_Save_Prd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ad_Save_Prd.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Ad_Save_Prd.Appearance.Options.UseFont = True
        Me.btn_Ad_Save_Prd.Appearance.Options.UseForeColor = True
        Me.btn_Ad_Save_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Ad_Save_Prd.Image = CType(resources.GetObject("btn_Ad_Save_Prd.Image"), System.Drawing.Image)
        Me.btn_Ad_Save_Prd.Location = New System.Drawing.Point(478, 129)
        Me.btn_Ad_Save_Prd.Name = "btn_Ad_Save_Prd"
        Me.btn_Ad_Save_Prd.Size = New System.Drawing.Size(123, 24)
        Me.btn_Ad_Save_Prd.TabIndex = 50
        Me.btn_Ad_Save_Prd.Text = "ตกลง ยืนยันราคา"
        Me.btn_Ad_Save_Prd.Visible = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl7)
        Me.GroupControl4.Controls.Add(Me.txt_Total_Cos)
        Me.GroupControl4.Location = New System.Drawing.Point(837, 30)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(118, 87)
        Me.GroupControl4.TabIndex = 49
        Me.GroupControl4.Text = "รวมต้นทุน / หน่วย"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Location = New System.Drawing.Point(17, 24)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl7.TabIndex = 52
        Me.LabelControl7.Text = "รวมราคาต้นทุน"
        '
        'txt_Total_Cos
        '
        Me.txt_Total_Cos.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Cos.ForeColor = System.Drawing.Color.Red
        Me.txt_Total_Cos.Location = New System.Drawing.Point(5, 43)
        Me.txt_Total_Cos.Name = "txt_Total_Cos"
        Me.txt_Total_Cos.Size = New System.Drawing.Size(108, 26)
        Me.txt_Total_Cos.TabIndex = 52
        Me.txt_Total_Cos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.txt_Cos_6)
        Me.GroupControl3.Controls.Add(Me.btn_Refrest)
        Me.GroupControl3.Controls.Add(Me.txt_Cos_5)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.txt_Cos_4)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.txt_Cos_3)
        Me.GroupControl3.Controls.Add(Me.txt_Cos_1)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.txt_Cos_2)
        Me.GroupControl3.Location = New System.Drawing.Point(302, 30)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(529, 87)
        Me.GroupControl3.TabIndex = 48
        Me.GroupControl3.Text = "คำนวนต้นทุนสินค้า / หน่วย"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(97, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl8.TabIndex = 54
        Me.LabelControl8.Text = "Vat 7 %"
        '
        'txt_Cos_6
        '
        Me.txt_Cos_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cos_6.Location = New System.Drawing.Point(378, 45)
        Me.txt_Cos_6.Name = "txt_Cos_6"
        Me.txt_Cos_6.Size = New System.Drawing.Size(67, 23)
        Me.txt_Cos_6.TabIndex = 53
        Me.txt_Cos_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Refrest
        '
        Me.btn_Refrest.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refrest.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Refrest.Appearance.Options.UseFont = True
        Me.btn_Refrest.Appearance.Options.UseForeColor = True
        Me.btn_Refrest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Refrest.Image = CType(resources.GetObject("btn_Refrest.Image"), System.Drawing.Image)
        Me.btn_Refrest.Location = New System.Drawing.Point(451, 46)
        Me.btn_Refrest.Name = "btn_Refrest"
        Me.btn_Refrest.Size = New System.Drawing.Size(73, 22)
        Me.btn_Refrest.TabIndex = 52
        Me.btn_Refrest.Text = "Refrest"
        '
        'txt_Cos_5
        '
        Me.txt_Cos_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cos_5.Location = New System.Drawing.Point(305, 45)
        Me.txt_Cos_5.Name = "txt_Cos_5"
        Me.txt_Cos_5.Size = New System.Drawing.Size(67, 23)
        Me.txt_Cos_5.TabIndex = 50
        Me.txt_Cos_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(388, 28)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl6.TabIndex = 51
        Me.LabelControl6.Text = "อื่นๆ..."
        '
        'txt_Cos_4
        '
        Me.txt_Cos_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cos_4.Location = New System.Drawing.Point(232, 46)
        Me.txt_Cos_4.Name = "txt_Cos_4"
        Me.txt_Cos_4.Size = New System.Drawing.Size(67, 23)
        Me.txt_Cos_4.TabIndex = 46
        Me.txt_Cos_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(310, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 14)
        Me.LabelControl4.TabIndex = 47
        Me.LabelControl4.Text = "ค่าพนักงาน"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(242, 28)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl5.TabIndex = 48
        Me.LabelControl5.Text = "เช่าพื้นที่"
        '
        'txt_Cos_3
        '
        Me.txt_Cos_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cos_3.Location = New System.Drawing.Point(159, 46)
        Me.txt_Cos_3.Name = "txt_Cos_3"
        Me.txt_Cos_3.Size = New System.Drawing.Size(67, 23)
        Me.txt_Cos_3.TabIndex = 49
        Me.txt_Cos_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Cos_1
        '
        Me.txt_Cos_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cos_1.Location = New System.Drawing.Point(7, 46)
        Me.txt_Cos_1.Name = "txt_Cos_1"
        Me.txt_Cos_1.Size = New System.Drawing.Size(73, 23)
        Me.txt_Cos_1.TabIndex = 33
        Me.txt_Cos_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(171, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "ค่าขนส่ง"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(16, 27)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl9.TabIndex = 43
        Me.LabelControl9.Text = "ตัวสินค้า"
        '
        'txt_Cos_2
        '
        Me.txt_Cos_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cos_2.Location = New System.Drawing.Point(86, 46)
        Me.txt_Cos_2.Name = "txt_Cos_2"
        Me.txt_Cos_2.Size = New System.Drawing.Size(67, 23)
        Me.txt_Cos_2.TabIndex = 45
        Me.txt_Cos_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txt_Prd_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txt_Prd_Name)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 30)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(282, 87)
        Me.GroupControl1.TabIndex = 47
        Me.GroupControl1.Text = "ข้อมูลสินค้า"
        '
        'txt_Prd_ID
        '
        Me.txt_Prd_ID.Enabled = False
        Me.txt_Prd_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_ID.Location = New System.Drawing.Point(5, 46)
        Me.txt_Prd_ID.Name = "txt_Prd_ID"
        Me.txt_Prd_ID.Size = New System.Drawing.Size(133, 23)
        Me.txt_Prd_ID.TabIndex = 44
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl1.TabIndex = 46
        Me.LabelControl1.Text = "หมายเลข/บาร์โค้ด"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(144, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 14)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "ชื่อสินค้า"
        '
        'txt_Prd_Name
        '
        Me.txt_Prd_Name.Enabled = False
        Me.txt_Prd_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prd_Name.Location = New System.Drawing.Point(144, 46)
        Me.txt_Prd_Name.Name = "txt_Prd_Name"
        Me.txt_Prd_Name.Size = New System.Drawing.Size(133, 23)
        Me.txt_Prd_Name.TabIndex = 31
        '
        'frm_New_Prd_Cal_Cos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 187)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_New_Prd_Cal_Cos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "คำนวนราคาต้นทุนสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Cos_1 As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cos_2 As TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Prd_ID As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Prd_Name As TextBox
    Friend WithEvents txt_Cos_5 As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cos_4 As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cos_3 As TextBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Cos As TextBox
    Friend WithEvents btn_Ad_Save_Prd As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Refrest As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cos_6 As TextBox
    Friend WithEvents btn_Ad_Save_Reciview As DevExpress.XtraEditors.CheckButton
End Class
