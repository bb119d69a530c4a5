<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Home_cost_edit_qty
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.txt_old_qty = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_new_qty = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_prd_id = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_prd_name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_H_ID = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_priceS = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_price = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(578, 19)
        Me.Lbl_Title.TabIndex = 49
        Me.Lbl_Title.Text = "แก้ไขจำนวนวัสดุ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_old_qty)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_new_qty)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(554, 65)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. เปลี่ยนจำนวน"
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Save.Location = New System.Drawing.Point(421, 253)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(139, 30)
        Me.Btn_Save.TabIndex = 63
        Me.Btn_Save.Text = "เปลี่ยนแปลง"
        '
        'txt_old_qty
        '
        Me.txt_old_qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_old_qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_old_qty.Location = New System.Drawing.Point(103, 20)
        Me.txt_old_qty.Name = "txt_old_qty"
        Me.txt_old_qty.ReadOnly = True
        Me.txt_old_qty.Size = New System.Drawing.Size(150, 26)
        Me.txt_old_qty.TabIndex = 54
        Me.txt_old_qty.Text = "0"
        Me.txt_old_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "จำนวนเดิม"
        '
        'txt_new_qty
        '
        Me.txt_new_qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_new_qty.Location = New System.Drawing.Point(370, 20)
        Me.txt_new_qty.Name = "txt_new_qty"
        Me.txt_new_qty.Size = New System.Drawing.Size(178, 26)
        Me.txt_new_qty.TabIndex = 52
        Me.txt_new_qty.Text = "0"
        Me.txt_new_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(299, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 16)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "จำนวนใหม่"
        '
        'txt_prd_id
        '
        Me.txt_prd_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_prd_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_prd_id.Location = New System.Drawing.Point(115, 36)
        Me.txt_prd_id.Name = "txt_prd_id"
        Me.txt_prd_id.ReadOnly = True
        Me.txt_prd_id.Size = New System.Drawing.Size(451, 26)
        Me.txt_prd_id.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(51, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "รหัสวัสดุ"
        '
        'txt_prd_name
        '
        Me.txt_prd_name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_prd_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_prd_name.Location = New System.Drawing.Point(115, 68)
        Me.txt_prd_name.Name = "txt_prd_name"
        Me.txt_prd_name.ReadOnly = True
        Me.txt_prd_name.Size = New System.Drawing.Size(451, 26)
        Me.txt_prd_name.TabIndex = 58
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(56, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "ชื่อวัสดุ"
        '
        'Lbl_H_ID
        '
        Me.Lbl_H_ID.AutoSize = True
        Me.Lbl_H_ID.Location = New System.Drawing.Point(9, 23)
        Me.Lbl_H_ID.Name = "Lbl_H_ID"
        Me.Lbl_H_ID.Size = New System.Drawing.Size(58, 16)
        Me.Lbl_H_ID.TabIndex = 59
        Me.Lbl_H_ID.Text = "Lbl_H_ID"
        Me.Lbl_H_ID.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_price)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txt_priceS)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 171)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(554, 65)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. เปลี่ยนราคา"
        '
        'txt_priceS
        '
        Me.txt_priceS.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_priceS.Location = New System.Drawing.Point(370, 22)
        Me.txt_priceS.Name = "txt_priceS"
        Me.txt_priceS.Size = New System.Drawing.Size(178, 26)
        Me.txt_priceS.TabIndex = 52
        Me.txt_priceS.Text = "0"
        Me.txt_priceS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(287, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 16)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "ค่าช่าง/หน่วย"
        '
        'txt_price
        '
        Me.txt_price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_price.Location = New System.Drawing.Point(103, 22)
        Me.txt_price.Name = "txt_price"
        Me.txt_price.Size = New System.Drawing.Size(150, 26)
        Me.txt_price.TabIndex = 54
        Me.txt_price.Text = "0"
        Me.txt_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 16)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "ราคาวัสดุ/หน่วย"
        '
        'frm_Home_cost_edit_qty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 296)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Btn_Save)
        Me.Controls.Add(Me.Lbl_H_ID)
        Me.Controls.Add(Me.txt_prd_name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_prd_id)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Home_cost_edit_qty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "แก้ไขจำนวนวัสดุ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txt_old_qty As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_new_qty As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_prd_id As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_prd_name As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_H_ID As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txt_price As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_priceS As TextBox
    Friend WithEvents Label6 As Label
End Class
