<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_inatal_Driver_Smart_Card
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_inatal_Driver_Smart_Card))
        Me.Lbl_Model = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Open_Lazada = New DevExpress.XtraEditors.CheckButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_install_Driver = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Model
        '
        Me.Lbl_Model.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Model.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Model.Font = New System.Drawing.Font("JasmineUPC", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Model.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Model.Location = New System.Drawing.Point(2, 2)
        Me.Lbl_Model.Name = "Lbl_Model"
        Me.Lbl_Model.Size = New System.Drawing.Size(1144, 53)
        Me.Lbl_Model.TabIndex = 44
        Me.Lbl_Model.Text = "   ติดตั้งไดว์เวอร์อุปกรณ์"
        Me.Lbl_Model.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.04878!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.95122!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelControl3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 62)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 539.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1148, 539)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PictureBox1)
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(3, 4)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(602, 531)
        Me.PanelControl3.TabIndex = 48
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(598, 467)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Btn_Open_Lazada)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 469)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(598, 60)
        Me.PanelControl4.TabIndex = 0
        '
        'Btn_Open_Lazada
        '
        Me.Btn_Open_Lazada.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Lazada.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_Lazada.Appearance.Options.UseFont = True
        Me.Btn_Open_Lazada.Appearance.Options.UseForeColor = True
        Me.Btn_Open_Lazada.Image = CType(resources.GetObject("Btn_Open_Lazada.Image"), System.Drawing.Image)
        Me.Btn_Open_Lazada.Location = New System.Drawing.Point(107, 7)
        Me.Btn_Open_Lazada.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Open_Lazada.Name = "Btn_Open_Lazada"
        Me.Btn_Open_Lazada.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_Open_Lazada.Size = New System.Drawing.Size(391, 47)
        Me.Btn_Open_Lazada.TabIndex = 48
        Me.Btn_Open_Lazada.Text = "ลิ้งค์สั่งซื้อผ่าน Lazada"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(611, 4)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(534, 531)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Model)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1148, 62)
        Me.PanelControl1.TabIndex = 3
        '
        'Btn_install_Driver
        '
        Me.Btn_install_Driver.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_install_Driver.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_install_Driver.Appearance.Options.UseFont = True
        Me.Btn_install_Driver.Appearance.Options.UseForeColor = True
        Me.Btn_install_Driver.Image = CType(resources.GetObject("Btn_install_Driver.Image"), System.Drawing.Image)
        Me.Btn_install_Driver.Location = New System.Drawing.Point(422, 25)
        Me.Btn_install_Driver.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_install_Driver.Name = "Btn_install_Driver"
        Me.Btn_install_Driver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_install_Driver.Size = New System.Drawing.Size(320, 59)
        Me.Btn_install_Driver.TabIndex = 47
        Me.Btn_install_Driver.Text = "ติดตั้งไดว์เวอร์"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Btn_install_Driver)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 601)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1148, 92)
        Me.PanelControl2.TabIndex = 5
        '
        'frm_inatal_Driver_Smart_Card
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1148, 693)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frm_inatal_Driver_Smart_Card"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "inatal_Driver_Smart_Card"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Model As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Open_Lazada As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_install_Driver As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
