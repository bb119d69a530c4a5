<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Serial_Claim_Replacement
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.GroupDetails = New System.Windows.Forms.GroupBox()
        Me.LblBill = New System.Windows.Forms.Label()
        Me.TxtBill = New System.Windows.Forms.TextBox()
        Me.LblKind = New System.Windows.Forms.Label()
        Me.TxtKind = New System.Windows.Forms.TextBox()
        Me.LblShop = New System.Windows.Forms.Label()
        Me.TxtShop = New System.Windows.Forms.TextBox()
        Me.LblProduct = New System.Windows.Forms.Label()
        Me.TxtProduct = New System.Windows.Forms.TextBox()
        Me.LblOldSerial = New System.Windows.Forms.Label()
        Me.TxtOldSerial = New System.Windows.Forms.TextBox()
        Me.LblWarranty = New System.Windows.Forms.Label()
        Me.TxtWarranty = New System.Windows.Forms.TextBox()
        Me.LblTransferBill = New System.Windows.Forms.Label()
        Me.TxtTransferBill = New System.Windows.Forms.TextBox()
        Me.GroupReplacement = New System.Windows.Forms.GroupBox()
        Me.LblReplacement = New System.Windows.Forms.Label()
        Me.TxtReplacementSerial = New System.Windows.Forms.TextBox()
        Me.LblSourceHint = New System.Windows.Forms.Label()
        Me.LblDecision = New System.Windows.Forms.Label()
        Me.TxtDecisionNote = New System.Windows.Forms.TextBox()
        Me.ChkConfirmed = New System.Windows.Forms.CheckBox()
        Me.LblResult = New System.Windows.Forms.Label()
        Me.BtnConfirm = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.BtnPrintTransfer = New System.Windows.Forms.Button()
        Me.GroupDetails.SuspendLayout()
        Me.GroupReplacement.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTitle
        '
        Me.LblTitle.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LblTitle.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblTitle.Location = New System.Drawing.Point(14, 10)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(780, 28)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "ขั้นตอนถัดไป · ชิ้นทดแทน"
        '
        'GroupDetails
        '
        Me.GroupDetails.Controls.Add(Me.LblBill)
        Me.GroupDetails.Controls.Add(Me.TxtBill)
        Me.GroupDetails.Controls.Add(Me.LblKind)
        Me.GroupDetails.Controls.Add(Me.TxtKind)
        Me.GroupDetails.Controls.Add(Me.LblShop)
        Me.GroupDetails.Controls.Add(Me.TxtShop)
        Me.GroupDetails.Controls.Add(Me.LblProduct)
        Me.GroupDetails.Controls.Add(Me.TxtProduct)
        Me.GroupDetails.Controls.Add(Me.LblOldSerial)
        Me.GroupDetails.Controls.Add(Me.TxtOldSerial)
        Me.GroupDetails.Controls.Add(Me.LblWarranty)
        Me.GroupDetails.Controls.Add(Me.TxtWarranty)
        Me.GroupDetails.Controls.Add(Me.LblTransferBill)
        Me.GroupDetails.Controls.Add(Me.TxtTransferBill)
        Me.GroupDetails.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDetails.Location = New System.Drawing.Point(12, 44)
        Me.GroupDetails.Name = "GroupDetails"
        Me.GroupDetails.Size = New System.Drawing.Size(786, 208)
        Me.GroupDetails.TabIndex = 0
        Me.GroupDetails.TabStop = False
        Me.GroupDetails.Text = "รายการเคลม"
        '
        'LblBill
        '
        Me.LblBill.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblBill.Location = New System.Drawing.Point(16, 27)
        Me.LblBill.Name = "LblBill"
        Me.LblBill.Size = New System.Drawing.Size(110, 24)
        Me.LblBill.TabIndex = 0
        Me.LblBill.Text = "เลขใบเคลม"
        '
        'TxtBill
        '
        Me.TxtBill.BackColor = System.Drawing.Color.White
        Me.TxtBill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBill.Location = New System.Drawing.Point(138, 24)
        Me.TxtBill.Name = "TxtBill"
        Me.TxtBill.ReadOnly = True
        Me.TxtBill.Size = New System.Drawing.Size(240, 26)
        Me.TxtBill.TabIndex = 1
        Me.TxtBill.TabStop = False
        '
        'LblKind
        '
        Me.LblKind.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblKind.Location = New System.Drawing.Point(394, 27)
        Me.LblKind.Name = "LblKind"
        Me.LblKind.Size = New System.Drawing.Size(110, 24)
        Me.LblKind.TabIndex = 2
        Me.LblKind.Text = "ประเภทเคลม"
        '
        'TxtKind
        '
        Me.TxtKind.BackColor = System.Drawing.Color.White
        Me.TxtKind.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKind.Location = New System.Drawing.Point(508, 24)
        Me.TxtKind.Name = "TxtKind"
        Me.TxtKind.ReadOnly = True
        Me.TxtKind.Size = New System.Drawing.Size(260, 26)
        Me.TxtKind.TabIndex = 3
        Me.TxtKind.TabStop = False
        '
        'LblShop
        '
        Me.LblShop.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblShop.Location = New System.Drawing.Point(16, 59)
        Me.LblShop.Name = "LblShop"
        Me.LblShop.Size = New System.Drawing.Size(110, 24)
        Me.LblShop.TabIndex = 4
        Me.LblShop.Text = "สาขาที่เคลม"
        '
        'TxtShop
        '
        Me.TxtShop.BackColor = System.Drawing.Color.White
        Me.TxtShop.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtShop.Location = New System.Drawing.Point(138, 56)
        Me.TxtShop.Name = "TxtShop"
        Me.TxtShop.ReadOnly = True
        Me.TxtShop.Size = New System.Drawing.Size(626, 26)
        Me.TxtShop.TabIndex = 5
        Me.TxtShop.TabStop = False
        '
        'LblProduct
        '
        Me.LblProduct.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblProduct.Location = New System.Drawing.Point(16, 91)
        Me.LblProduct.Name = "LblProduct"
        Me.LblProduct.Size = New System.Drawing.Size(110, 24)
        Me.LblProduct.TabIndex = 6
        Me.LblProduct.Text = "สินค้า"
        '
        'TxtProduct
        '
        Me.TxtProduct.BackColor = System.Drawing.Color.White
        Me.TxtProduct.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProduct.Location = New System.Drawing.Point(138, 88)
        Me.TxtProduct.Name = "TxtProduct"
        Me.TxtProduct.ReadOnly = True
        Me.TxtProduct.Size = New System.Drawing.Size(626, 26)
        Me.TxtProduct.TabIndex = 7
        Me.TxtProduct.TabStop = False
        '
        'LblOldSerial
        '
        Me.LblOldSerial.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblOldSerial.Location = New System.Drawing.Point(16, 123)
        Me.LblOldSerial.Name = "LblOldSerial"
        Me.LblOldSerial.Size = New System.Drawing.Size(110, 24)
        Me.LblOldSerial.TabIndex = 8
        Me.LblOldSerial.Text = "Serial เดิม"
        '
        'TxtOldSerial
        '
        Me.TxtOldSerial.BackColor = System.Drawing.Color.White
        Me.TxtOldSerial.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOldSerial.ForeColor = System.Drawing.Color.Maroon
        Me.TxtOldSerial.Location = New System.Drawing.Point(138, 120)
        Me.TxtOldSerial.Name = "TxtOldSerial"
        Me.TxtOldSerial.ReadOnly = True
        Me.TxtOldSerial.Size = New System.Drawing.Size(240, 26)
        Me.TxtOldSerial.TabIndex = 9
        Me.TxtOldSerial.TabStop = False
        '
        'LblWarranty
        '
        Me.LblWarranty.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblWarranty.Location = New System.Drawing.Point(394, 123)
        Me.LblWarranty.Name = "LblWarranty"
        Me.LblWarranty.Size = New System.Drawing.Size(110, 24)
        Me.LblWarranty.TabIndex = 10
        Me.LblWarranty.Text = "สิ้นสุดประกัน"
        '
        'TxtWarranty
        '
        Me.TxtWarranty.BackColor = System.Drawing.Color.White
        Me.TxtWarranty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWarranty.Location = New System.Drawing.Point(508, 120)
        Me.TxtWarranty.Name = "TxtWarranty"
        Me.TxtWarranty.ReadOnly = True
        Me.TxtWarranty.Size = New System.Drawing.Size(260, 26)
        Me.TxtWarranty.TabIndex = 11
        Me.TxtWarranty.TabStop = False
        '
        'LblTransferBill
        '
        Me.LblTransferBill.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblTransferBill.Location = New System.Drawing.Point(16, 155)
        Me.LblTransferBill.Name = "LblTransferBill"
        Me.LblTransferBill.Size = New System.Drawing.Size(110, 24)
        Me.LblTransferBill.TabIndex = 12
        Me.LblTransferBill.Text = "ใบโอนทดแทน"
        '
        'TxtTransferBill
        '
        Me.TxtTransferBill.BackColor = System.Drawing.Color.White
        Me.TxtTransferBill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTransferBill.ForeColor = System.Drawing.Color.Blue
        Me.TxtTransferBill.Location = New System.Drawing.Point(138, 152)
        Me.TxtTransferBill.Name = "TxtTransferBill"
        Me.TxtTransferBill.ReadOnly = True
        Me.TxtTransferBill.Size = New System.Drawing.Size(240, 26)
        Me.TxtTransferBill.TabIndex = 13
        Me.TxtTransferBill.TabStop = False
        '
        'GroupReplacement
        '
        Me.GroupReplacement.Controls.Add(Me.LblReplacement)
        Me.GroupReplacement.Controls.Add(Me.TxtReplacementSerial)
        Me.GroupReplacement.Controls.Add(Me.LblSourceHint)
        Me.GroupReplacement.Controls.Add(Me.LblDecision)
        Me.GroupReplacement.Controls.Add(Me.TxtDecisionNote)
        Me.GroupReplacement.Controls.Add(Me.ChkConfirmed)
        Me.GroupReplacement.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupReplacement.Location = New System.Drawing.Point(12, 262)
        Me.GroupReplacement.Name = "GroupReplacement"
        Me.GroupReplacement.Size = New System.Drawing.Size(786, 192)
        Me.GroupReplacement.TabIndex = 1
        Me.GroupReplacement.TabStop = False
        Me.GroupReplacement.Text = "จัดชิ้นทดแทน"
        '
        'LblReplacement
        '
        Me.LblReplacement.ForeColor = System.Drawing.Color.Blue
        Me.LblReplacement.Location = New System.Drawing.Point(16, 29)
        Me.LblReplacement.Name = "LblReplacement"
        Me.LblReplacement.Size = New System.Drawing.Size(110, 24)
        Me.LblReplacement.TabIndex = 0
        Me.LblReplacement.Text = "Serial ทดแทน"
        '
        'TxtReplacementSerial
        '
        Me.TxtReplacementSerial.BackColor = System.Drawing.Color.LightYellow
        Me.TxtReplacementSerial.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReplacementSerial.ForeColor = System.Drawing.Color.Blue
        Me.TxtReplacementSerial.Location = New System.Drawing.Point(138, 26)
        Me.TxtReplacementSerial.MaxLength = 50
        Me.TxtReplacementSerial.Name = "TxtReplacementSerial"
        Me.TxtReplacementSerial.Size = New System.Drawing.Size(260, 26)
        Me.TxtReplacementSerial.TabIndex = 0
        Me.TxtReplacementSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSourceHint
        '
        Me.LblSourceHint.ForeColor = System.Drawing.Color.DimGray
        Me.LblSourceHint.Location = New System.Drawing.Point(410, 24)
        Me.LblSourceHint.Name = "LblSourceHint"
        Me.LblSourceHint.Size = New System.Drawing.Size(352, 42)
        Me.LblSourceHint.TabIndex = 1
        Me.LblSourceHint.Text = "ใช้ Serial ให้ตรงกับสินค้าและสต็อกต้นทาง"
        '
        'LblDecision
        '
        Me.LblDecision.ForeColor = System.Drawing.Color.Blue
        Me.LblDecision.Location = New System.Drawing.Point(16, 80)
        Me.LblDecision.Name = "LblDecision"
        Me.LblDecision.Size = New System.Drawing.Size(110, 24)
        Me.LblDecision.TabIndex = 2
        Me.LblDecision.Text = "หมายเหตุ"
        '
        'TxtDecisionNote
        '
        Me.TxtDecisionNote.BackColor = System.Drawing.Color.LightYellow
        Me.TxtDecisionNote.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDecisionNote.Location = New System.Drawing.Point(138, 76)
        Me.TxtDecisionNote.MaxLength = 500
        Me.TxtDecisionNote.Multiline = True
        Me.TxtDecisionNote.Name = "TxtDecisionNote"
        Me.TxtDecisionNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtDecisionNote.Size = New System.Drawing.Size(626, 48)
        Me.TxtDecisionNote.TabIndex = 1
        '
        'ChkConfirmed
        '
        Me.ChkConfirmed.Location = New System.Drawing.Point(138, 136)
        Me.ChkConfirmed.Name = "ChkConfirmed"
        Me.ChkConfirmed.Size = New System.Drawing.Size(626, 43)
        Me.ChkConfirmed.TabIndex = 2
        Me.ChkConfirmed.Text = "ยืนยันตรวจและส่งมอบชิ้นทดแทนแล้ว"
        '
        'LblResult
        '
        Me.LblResult.ForeColor = System.Drawing.Color.DimGray
        Me.LblResult.Location = New System.Drawing.Point(18, 466)
        Me.LblResult.Name = "LblResult"
        Me.LblResult.Size = New System.Drawing.Size(380, 65)
        Me.LblResult.TabIndex = 2
        Me.LblResult.Text = "ตรวจข้อมูลก่อนกดยืนยัน"
        '
        'BtnConfirm
        '
        Me.BtnConfirm.BackColor = System.Drawing.Color.SeaGreen
        Me.BtnConfirm.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConfirm.ForeColor = System.Drawing.Color.White
        Me.BtnConfirm.Location = New System.Drawing.Point(410, 476)
        Me.BtnConfirm.Name = "BtnConfirm"
        Me.BtnConfirm.Size = New System.Drawing.Size(250, 40)
        Me.BtnConfirm.TabIndex = 2
        Me.BtnConfirm.Text = "ยืนยันชิ้นทดแทน"
        Me.BtnConfirm.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.Location = New System.Drawing.Point(676, 476)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(122, 40)
        Me.BtnClose.TabIndex = 3
        Me.BtnClose.Text = "ปิด / ทำภายหลัง"
        '
        'frm_Serial_Claim_Replacement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        '
        'BtnPrintTransfer
        '
        Me.BtnPrintTransfer.Name = "BtnPrintTransfer"
        Me.BtnPrintTransfer.Text = "พิมพ์ใบโอนสินค้า"
        Me.BtnPrintTransfer.Location = New System.Drawing.Point(410, 476)
        Me.BtnPrintTransfer.Size = New System.Drawing.Size(250, 40)
        Me.BtnPrintTransfer.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnPrintTransfer.ForeColor = System.Drawing.Color.White
        Me.BtnPrintTransfer.UseVisualStyleBackColor = False
        Me.BtnPrintTransfer.Visible = False
        Me.BtnPrintTransfer.TabIndex = 2
        Me.Controls.Add(Me.BtnPrintTransfer)
        Me.ClientSize = New System.Drawing.Size(810, 540)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.GroupDetails)
        Me.Controls.Add(Me.GroupReplacement)
        Me.Controls.Add(Me.LblResult)
        Me.Controls.Add(Me.BtnConfirm)
        Me.Controls.Add(Me.BtnClose)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Serial_Claim_Replacement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ชิ้นทดแทน · เคลม Serial"
        Me.GroupDetails.ResumeLayout(False)
        Me.GroupDetails.PerformLayout()
        Me.GroupReplacement.ResumeLayout(False)
        Me.GroupReplacement.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents GroupDetails As System.Windows.Forms.GroupBox
    Friend WithEvents GroupReplacement As System.Windows.Forms.GroupBox
    Friend WithEvents LblBill As System.Windows.Forms.Label
    Friend WithEvents TxtBill As System.Windows.Forms.TextBox
    Friend WithEvents LblKind As System.Windows.Forms.Label
    Friend WithEvents TxtKind As System.Windows.Forms.TextBox
    Friend WithEvents LblShop As System.Windows.Forms.Label
    Friend WithEvents TxtShop As System.Windows.Forms.TextBox
    Friend WithEvents LblProduct As System.Windows.Forms.Label
    Friend WithEvents TxtProduct As System.Windows.Forms.TextBox
    Friend WithEvents LblOldSerial As System.Windows.Forms.Label
    Friend WithEvents TxtOldSerial As System.Windows.Forms.TextBox
    Friend WithEvents LblWarranty As System.Windows.Forms.Label
    Friend WithEvents TxtWarranty As System.Windows.Forms.TextBox
    Friend WithEvents LblTransferBill As System.Windows.Forms.Label
    Friend WithEvents TxtTransferBill As System.Windows.Forms.TextBox
    Friend WithEvents LblReplacement As System.Windows.Forms.Label
    Friend WithEvents TxtReplacementSerial As System.Windows.Forms.TextBox
    Friend WithEvents LblSourceHint As System.Windows.Forms.Label
    Friend WithEvents LblDecision As System.Windows.Forms.Label
    Friend WithEvents TxtDecisionNote As System.Windows.Forms.TextBox
    Friend WithEvents ChkConfirmed As System.Windows.Forms.CheckBox
    Friend WithEvents LblResult As System.Windows.Forms.Label
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnPrintTransfer As System.Windows.Forms.Button
End Class
