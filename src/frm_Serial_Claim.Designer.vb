<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Serial_Claim
    Inherits System.Windows.Forms.Form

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
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.GroupDetails = New System.Windows.Forms.GroupBox()
        Me.LblBill = New System.Windows.Forms.Label()
        Me.TxtBill = New System.Windows.Forms.TextBox()
        Me.LblCreatedAt = New System.Windows.Forms.Label()
        Me.TxtCreatedAt = New System.Windows.Forms.TextBox()
        Me.LblShop = New System.Windows.Forms.Label()
        Me.TxtShop = New System.Windows.Forms.TextBox()
        Me.LblKind = New System.Windows.Forms.Label()
        Me.TxtKind = New System.Windows.Forms.TextBox()
        Me.LblProduct = New System.Windows.Forms.Label()
        Me.TxtProductID = New System.Windows.Forms.TextBox()
        Me.TxtProductName = New System.Windows.Forms.TextBox()
        Me.LblOldSerial = New System.Windows.Forms.Label()
        Me.TxtOldSerial = New System.Windows.Forms.TextBox()
        Me.LblNewSerial = New System.Windows.Forms.Label()
        Me.TxtNewSerial = New System.Windows.Forms.TextBox()
        Me.LblSaleBill = New System.Windows.Forms.Label()
        Me.TxtSaleBill = New System.Windows.Forms.TextBox()
        Me.LblWarranty = New System.Windows.Forms.Label()
        Me.TxtWarranty = New System.Windows.Forms.TextBox()
        Me.LblSymptom = New System.Windows.Forms.Label()
        Me.TxtSymptom = New System.Windows.Forms.TextBox()
        Me.LblPreviousDecision = New System.Windows.Forms.Label()
        Me.TxtPreviousDecision = New System.Windows.Forms.TextBox()
        Me.LblTransferBill = New System.Windows.Forms.Label()
        Me.TxtTransferBill = New System.Windows.Forms.TextBox()
        Me.LblTimeline = New System.Windows.Forms.Label()
        Me.GroupActions = New System.Windows.Forms.GroupBox()
        Me.LblDecision = New System.Windows.Forms.Label()
        Me.TxtDecisionNote = New System.Windows.Forms.TextBox()
        Me.ChkPhysicalConfirmed = New System.Windows.Forms.CheckBox()
        Me.BtnReplacement = New System.Windows.Forms.Button()
        Me.BtnApproveClaim = New System.Windows.Forms.Button()
        Me.BtnRejectClaim = New System.Windows.Forms.Button()
        Me.LblResult = New System.Windows.Forms.Label()
        Me.BtnClaimHelp = New System.Windows.Forms.Button()
        Me.GroupDetails.SuspendLayout()
        Me.GroupActions.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTitle
        '
        Me.LblTitle.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LblTitle.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblTitle.Location = New System.Drawing.Point(15, 9)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(650, 26)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "จัดการเคลมสินค้า Serial"
        '
        'LblStatus
        '
        Me.LblStatus.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LblStatus.Location = New System.Drawing.Point(720, 12)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(234, 30)
        Me.LblStatus.TabIndex = 1
        Me.LblStatus.Text = "-"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupDetails
        '
        Me.GroupDetails.Controls.Add(Me.LblBill)
        Me.GroupDetails.Controls.Add(Me.TxtBill)
        Me.GroupDetails.Controls.Add(Me.LblCreatedAt)
        Me.GroupDetails.Controls.Add(Me.TxtCreatedAt)
        Me.GroupDetails.Controls.Add(Me.LblShop)
        Me.GroupDetails.Controls.Add(Me.TxtShop)
        Me.GroupDetails.Controls.Add(Me.LblKind)
        Me.GroupDetails.Controls.Add(Me.TxtKind)
        Me.GroupDetails.Controls.Add(Me.LblProduct)
        Me.GroupDetails.Controls.Add(Me.TxtProductID)
        Me.GroupDetails.Controls.Add(Me.TxtProductName)
        Me.GroupDetails.Controls.Add(Me.LblOldSerial)
        Me.GroupDetails.Controls.Add(Me.TxtOldSerial)
        Me.GroupDetails.Controls.Add(Me.LblNewSerial)
        Me.GroupDetails.Controls.Add(Me.TxtNewSerial)
        Me.GroupDetails.Controls.Add(Me.LblSaleBill)
        Me.GroupDetails.Controls.Add(Me.TxtSaleBill)
        Me.GroupDetails.Controls.Add(Me.LblWarranty)
        Me.GroupDetails.Controls.Add(Me.TxtWarranty)
        Me.GroupDetails.Controls.Add(Me.LblSymptom)
        Me.GroupDetails.Controls.Add(Me.TxtSymptom)
        Me.GroupDetails.Controls.Add(Me.LblPreviousDecision)
        Me.GroupDetails.Controls.Add(Me.TxtPreviousDecision)
        Me.GroupDetails.Controls.Add(Me.LblTransferBill)
        Me.GroupDetails.Controls.Add(Me.TxtTransferBill)
        Me.GroupDetails.Controls.Add(Me.LblTimeline)
        Me.GroupDetails.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDetails.Location = New System.Drawing.Point(12, 38)
        Me.GroupDetails.Name = "GroupDetails"
        Me.GroupDetails.Size = New System.Drawing.Size(942, 352)
        Me.GroupDetails.TabIndex = 2
        Me.GroupDetails.TabStop = False
        Me.GroupDetails.Text = "ข้อมูลใบเคลมและสินค้าที่เลือก"
        '
        'LblBill
        '
        Me.LblBill.Location = New System.Drawing.Point(16, 29)
        Me.LblBill.Name = "LblBill"
        Me.LblBill.Size = New System.Drawing.Size(108, 24)
        Me.LblBill.TabIndex = 3
        Me.LblBill.Text = "เลขใบเคลม"
        '
        'TxtBill
        '
        Me.TxtBill.BackColor = System.Drawing.Color.White
        Me.TxtBill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBill.Location = New System.Drawing.Point(130, 26)
        Me.TxtBill.Name = "TxtBill"
        Me.TxtBill.ReadOnly = True
        Me.TxtBill.Size = New System.Drawing.Size(290, 26)
        Me.TxtBill.TabIndex = 4
        Me.TxtBill.TabStop = False
        '
        'LblCreatedAt
        '
        Me.LblCreatedAt.Location = New System.Drawing.Point(434, 29)
        Me.LblCreatedAt.Name = "LblCreatedAt"
        Me.LblCreatedAt.Size = New System.Drawing.Size(108, 20)
        Me.LblCreatedAt.TabIndex = 5
        Me.LblCreatedAt.Text = "วันที่เปิดเคลม"
        '
        'TxtCreatedAt
        '
        Me.TxtCreatedAt.BackColor = System.Drawing.Color.White
        Me.TxtCreatedAt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCreatedAt.Location = New System.Drawing.Point(556, 24)
        Me.TxtCreatedAt.Name = "TxtCreatedAt"
        Me.TxtCreatedAt.ReadOnly = True
        Me.TxtCreatedAt.Size = New System.Drawing.Size(358, 26)
        Me.TxtCreatedAt.TabIndex = 6
        Me.TxtCreatedAt.TabStop = False
        '
        'LblShop
        '
        Me.LblShop.Location = New System.Drawing.Point(16, 63)
        Me.LblShop.Name = "LblShop"
        Me.LblShop.Size = New System.Drawing.Size(108, 24)
        Me.LblShop.TabIndex = 7
        Me.LblShop.Text = "สาขาที่เปิดเคลม"
        '
        'TxtShop
        '
        Me.TxtShop.BackColor = System.Drawing.Color.White
        Me.TxtShop.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtShop.Location = New System.Drawing.Point(130, 57)
        Me.TxtShop.Name = "TxtShop"
        Me.TxtShop.ReadOnly = True
        Me.TxtShop.Size = New System.Drawing.Size(290, 26)
        Me.TxtShop.TabIndex = 8
        Me.TxtShop.TabStop = False
        '
        'LblKind
        '
        Me.LblKind.Location = New System.Drawing.Point(434, 62)
        Me.LblKind.Name = "LblKind"
        Me.LblKind.Size = New System.Drawing.Size(108, 20)
        Me.LblKind.TabIndex = 9
        Me.LblKind.Text = "ประเภทเคลม"
        '
        'TxtKind
        '
        Me.TxtKind.BackColor = System.Drawing.Color.White
        Me.TxtKind.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKind.Location = New System.Drawing.Point(556, 56)
        Me.TxtKind.Name = "TxtKind"
        Me.TxtKind.ReadOnly = True
        Me.TxtKind.Size = New System.Drawing.Size(358, 26)
        Me.TxtKind.TabIndex = 10
        Me.TxtKind.TabStop = False
        '
        'LblProduct
        '
        Me.LblProduct.ForeColor = System.Drawing.Color.Blue
        Me.LblProduct.Location = New System.Drawing.Point(16, 93)
        Me.LblProduct.Name = "LblProduct"
        Me.LblProduct.Size = New System.Drawing.Size(108, 17)
        Me.LblProduct.TabIndex = 11
        Me.LblProduct.Text = "สินค้า"
        '
        'TxtProductID
        '
        Me.TxtProductID.BackColor = System.Drawing.Color.White
        Me.TxtProductID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProductID.Location = New System.Drawing.Point(130, 88)
        Me.TxtProductID.Name = "TxtProductID"
        Me.TxtProductID.ReadOnly = True
        Me.TxtProductID.Size = New System.Drawing.Size(150, 26)
        Me.TxtProductID.TabIndex = 12
        Me.TxtProductID.TabStop = False
        '
        'TxtProductName
        '
        Me.TxtProductName.BackColor = System.Drawing.Color.White
        Me.TxtProductName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProductName.Location = New System.Drawing.Point(290, 88)
        Me.TxtProductName.Name = "TxtProductName"
        Me.TxtProductName.ReadOnly = True
        Me.TxtProductName.Size = New System.Drawing.Size(624, 26)
        Me.TxtProductName.TabIndex = 13
        Me.TxtProductName.TabStop = False
        '
        'LblOldSerial
        '
        Me.LblOldSerial.ForeColor = System.Drawing.Color.Blue
        Me.LblOldSerial.Location = New System.Drawing.Point(16, 124)
        Me.LblOldSerial.Name = "LblOldSerial"
        Me.LblOldSerial.Size = New System.Drawing.Size(108, 21)
        Me.LblOldSerial.TabIndex = 14
        Me.LblOldSerial.Text = "Serial เดิม"
        '
        'TxtOldSerial
        '
        Me.TxtOldSerial.BackColor = System.Drawing.Color.White
        Me.TxtOldSerial.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOldSerial.ForeColor = System.Drawing.Color.Maroon
        Me.TxtOldSerial.Location = New System.Drawing.Point(130, 119)
        Me.TxtOldSerial.Name = "TxtOldSerial"
        Me.TxtOldSerial.ReadOnly = True
        Me.TxtOldSerial.Size = New System.Drawing.Size(290, 26)
        Me.TxtOldSerial.TabIndex = 15
        Me.TxtOldSerial.TabStop = False
        Me.TxtOldSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblNewSerial
        '
        Me.LblNewSerial.Location = New System.Drawing.Point(434, 122)
        Me.LblNewSerial.Name = "LblNewSerial"
        Me.LblNewSerial.Size = New System.Drawing.Size(116, 21)
        Me.LblNewSerial.TabIndex = 16
        Me.LblNewSerial.Text = "Serial ส่งมอบลูกค้า"
        '
        'TxtNewSerial
        '
        Me.TxtNewSerial.BackColor = System.Drawing.Color.White
        Me.TxtNewSerial.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewSerial.ForeColor = System.Drawing.Color.Blue
        Me.TxtNewSerial.Location = New System.Drawing.Point(556, 117)
        Me.TxtNewSerial.Name = "TxtNewSerial"
        Me.TxtNewSerial.ReadOnly = True
        Me.TxtNewSerial.Size = New System.Drawing.Size(358, 26)
        Me.TxtNewSerial.TabIndex = 17
        Me.TxtNewSerial.TabStop = False
        Me.TxtNewSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSaleBill
        '
        Me.LblSaleBill.Location = New System.Drawing.Point(13, 155)
        Me.LblSaleBill.Name = "LblSaleBill"
        Me.LblSaleBill.Size = New System.Drawing.Size(108, 21)
        Me.LblSaleBill.TabIndex = 18
        Me.LblSaleBill.Text = "ใบขายเดิม"
        '
        'TxtSaleBill
        '
        Me.TxtSaleBill.BackColor = System.Drawing.Color.White
        Me.TxtSaleBill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSaleBill.Location = New System.Drawing.Point(130, 150)
        Me.TxtSaleBill.Name = "TxtSaleBill"
        Me.TxtSaleBill.ReadOnly = True
        Me.TxtSaleBill.Size = New System.Drawing.Size(290, 26)
        Me.TxtSaleBill.TabIndex = 19
        Me.TxtSaleBill.TabStop = False
        '
        'LblWarranty
        '
        Me.LblWarranty.Location = New System.Drawing.Point(434, 152)
        Me.LblWarranty.Name = "LblWarranty"
        Me.LblWarranty.Size = New System.Drawing.Size(108, 23)
        Me.LblWarranty.TabIndex = 20
        Me.LblWarranty.Text = "สิ้นสุดประกันเดิม"
        '
        'TxtWarranty
        '
        Me.TxtWarranty.BackColor = System.Drawing.Color.White
        Me.TxtWarranty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWarranty.Location = New System.Drawing.Point(556, 147)
        Me.TxtWarranty.Name = "TxtWarranty"
        Me.TxtWarranty.ReadOnly = True
        Me.TxtWarranty.Size = New System.Drawing.Size(358, 26)
        Me.TxtWarranty.TabIndex = 21
        Me.TxtWarranty.TabStop = False
        '
        'LblSymptom
        '
        Me.LblSymptom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblSymptom.Location = New System.Drawing.Point(16, 186)
        Me.LblSymptom.Name = "LblSymptom"
        Me.LblSymptom.Size = New System.Drawing.Size(108, 24)
        Me.LblSymptom.TabIndex = 22
        Me.LblSymptom.Text = "อาการเสีย"
        '
        'TxtSymptom
        '
        Me.TxtSymptom.BackColor = System.Drawing.Color.White
        Me.TxtSymptom.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSymptom.Location = New System.Drawing.Point(130, 181)
        Me.TxtSymptom.Multiline = True
        Me.TxtSymptom.Name = "TxtSymptom"
        Me.TxtSymptom.ReadOnly = True
        Me.TxtSymptom.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtSymptom.Size = New System.Drawing.Size(784, 44)
        Me.TxtSymptom.TabIndex = 23
        Me.TxtSymptom.TabStop = False
        '
        'LblPreviousDecision
        '
        Me.LblPreviousDecision.Location = New System.Drawing.Point(16, 238)
        Me.LblPreviousDecision.Name = "LblPreviousDecision"
        Me.LblPreviousDecision.Size = New System.Drawing.Size(108, 24)
        Me.LblPreviousDecision.TabIndex = 24
        Me.LblPreviousDecision.Text = "ผลพิจารณาเดิม"
        '
        'TxtPreviousDecision
        '
        Me.TxtPreviousDecision.BackColor = System.Drawing.Color.White
        Me.TxtPreviousDecision.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreviousDecision.Location = New System.Drawing.Point(130, 233)
        Me.TxtPreviousDecision.Multiline = True
        Me.TxtPreviousDecision.Name = "TxtPreviousDecision"
        Me.TxtPreviousDecision.ReadOnly = True
        Me.TxtPreviousDecision.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtPreviousDecision.Size = New System.Drawing.Size(784, 46)
        Me.TxtPreviousDecision.TabIndex = 25
        Me.TxtPreviousDecision.TabStop = False
        '
        'LblTransferBill
        '
        Me.LblTransferBill.Location = New System.Drawing.Point(16, 288)
        Me.LblTransferBill.Name = "LblTransferBill"
        Me.LblTransferBill.Size = New System.Drawing.Size(110, 23)
        Me.LblTransferBill.TabIndex = 26
        Me.LblTransferBill.Text = "ใบโอนทดแทน"
        '
        'TxtTransferBill
        '
        Me.TxtTransferBill.ForeColor = System.Drawing.Color.Blue
        Me.TxtTransferBill.Location = New System.Drawing.Point(130, 285)
        Me.TxtTransferBill.Name = "TxtTransferBill"
        Me.TxtTransferBill.ReadOnly = True
        Me.TxtTransferBill.Size = New System.Drawing.Size(290, 23)
        Me.TxtTransferBill.TabIndex = 27
        Me.TxtTransferBill.Text = "-"
        '
        'LblTimeline
        '
        Me.LblTimeline.ForeColor = System.Drawing.Color.DimGray
        Me.LblTimeline.Location = New System.Drawing.Point(130, 311)
        Me.LblTimeline.Name = "LblTimeline"
        Me.LblTimeline.Size = New System.Drawing.Size(784, 35)
        Me.LblTimeline.TabIndex = 26
        '
        'GroupActions
        '
        Me.GroupActions.Controls.Add(Me.LblDecision)
        Me.GroupActions.Controls.Add(Me.TxtDecisionNote)
        Me.GroupActions.Controls.Add(Me.ChkPhysicalConfirmed)
        Me.GroupActions.Controls.Add(Me.BtnReplacement)
        Me.GroupActions.Controls.Add(Me.BtnApproveClaim)
        Me.GroupActions.Controls.Add(Me.BtnRejectClaim)
        Me.GroupActions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupActions.Location = New System.Drawing.Point(12, 396)
        Me.GroupActions.Name = "GroupActions"
        Me.GroupActions.Size = New System.Drawing.Size(942, 170)
        Me.GroupActions.TabIndex = 27
        Me.GroupActions.TabStop = False
        Me.GroupActions.Text = "ทำรายการเคลม"
        '
        'LblDecision
        '
        Me.LblDecision.ForeColor = System.Drawing.Color.Blue
        Me.LblDecision.Location = New System.Drawing.Point(16, 31)
        Me.LblDecision.Name = "LblDecision"
        Me.LblDecision.Size = New System.Drawing.Size(108, 44)
        Me.LblDecision.TabIndex = 28
        Me.LblDecision.Text = "ผลตรวจ/หมายเหตุ"
        '
        'TxtDecisionNote
        '
        Me.TxtDecisionNote.BackColor = System.Drawing.Color.LightYellow
        Me.TxtDecisionNote.Location = New System.Drawing.Point(130, 26)
        Me.TxtDecisionNote.MaxLength = 500
        Me.TxtDecisionNote.Multiline = True
        Me.TxtDecisionNote.Name = "TxtDecisionNote"
        Me.TxtDecisionNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtDecisionNote.Size = New System.Drawing.Size(784, 48)
        Me.TxtDecisionNote.TabIndex = 29
        '
        'ChkPhysicalConfirmed
        '
        Me.ChkPhysicalConfirmed.Location = New System.Drawing.Point(130, 80)
        Me.ChkPhysicalConfirmed.Name = "ChkPhysicalConfirmed"
        Me.ChkPhysicalConfirmed.Size = New System.Drawing.Size(784, 26)
        Me.ChkPhysicalConfirmed.TabIndex = 30
        Me.ChkPhysicalConfirmed.Text = "ยืนยันตรวจสินค้าหรือส่งคืนชิ้นเดิมจริงตามรายการที่กำลังทำแล้ว"
        '
        'BtnReplacement
        '
        Me.BtnReplacement.BackColor = System.Drawing.Color.SeaGreen
        Me.BtnReplacement.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReplacement.ForeColor = System.Drawing.Color.White
        Me.BtnReplacement.Location = New System.Drawing.Point(465, 117)
        Me.BtnReplacement.Name = "BtnReplacement"
        Me.BtnReplacement.Size = New System.Drawing.Size(449, 38)
        Me.BtnReplacement.TabIndex = 31
        Me.BtnReplacement.Text = "ดำเนินการชิ้นทดแทน"
        Me.BtnReplacement.UseVisualStyleBackColor = False
        Me.BtnReplacement.Visible = False
        '
        'BtnApproveClaim
        '
        Me.BtnApproveClaim.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnApproveClaim.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApproveClaim.ForeColor = System.Drawing.Color.White
        Me.BtnApproveClaim.Location = New System.Drawing.Point(243, 117)
        Me.BtnApproveClaim.Name = "BtnApproveClaim"
        Me.BtnApproveClaim.Size = New System.Drawing.Size(300, 38)
        Me.BtnApproveClaim.TabIndex = 34
        Me.BtnApproveClaim.Text = "อนุมัติรับเคลม (สำนักงานใหญ่)"
        Me.BtnApproveClaim.UseVisualStyleBackColor = False
        '
        'BtnRejectClaim
        '
        Me.BtnRejectClaim.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRejectClaim.ForeColor = System.Drawing.Color.Firebrick
        Me.BtnRejectClaim.Location = New System.Drawing.Point(16, 117)
        Me.BtnRejectClaim.Name = "BtnRejectClaim"
        Me.BtnRejectClaim.Size = New System.Drawing.Size(198, 38)
        Me.BtnRejectClaim.TabIndex = 35
        Me.BtnRejectClaim.Text = "ไม่อนุมัติ / คืนชิ้นเดิม"
        Me.BtnRejectClaim.UseVisualStyleBackColor = False
        '
        'LblResult
        '
        Me.LblResult.ForeColor = System.Drawing.Color.DimGray
        Me.LblResult.Location = New System.Drawing.Point(24, 575)
        Me.LblResult.Name = "LblResult"
        Me.LblResult.Size = New System.Drawing.Size(693, 52)
        Me.LblResult.TabIndex = 38
        '
        'BtnClaimHelp
        '
        Me.BtnClaimHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClaimHelp.ForeColor = System.Drawing.Color.DarkBlue
        Me.BtnClaimHelp.Location = New System.Drawing.Point(780, 578)
        Me.BtnClaimHelp.Name = "BtnClaimHelp"
        Me.BtnClaimHelp.Size = New System.Drawing.Size(174, 36)
        Me.BtnClaimHelp.TabIndex = 39
        Me.BtnClaimHelp.Text = "คำอธิบายผลต่อสต็อก ?"
        '
        'frm_Serial_Claim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 637)
        Me.Controls.Add(Me.BtnClaimHelp)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.GroupDetails)
        Me.Controls.Add(Me.GroupActions)
        Me.Controls.Add(Me.LblResult)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Serial_Claim"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "จัดการเคลม Serial"
        Me.GroupDetails.ResumeLayout(False)
        Me.GroupDetails.PerformLayout()
        Me.GroupActions.ResumeLayout(False)
        Me.GroupActions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblTitle As Label
    Friend WithEvents LblStatus As Label
    Friend WithEvents GroupDetails As GroupBox
    Friend WithEvents LblBill As Label
    Friend WithEvents TxtBill As TextBox
    Friend WithEvents LblCreatedAt As Label
    Friend WithEvents TxtCreatedAt As TextBox
    Friend WithEvents LblShop As Label
    Friend WithEvents TxtShop As TextBox
    Friend WithEvents LblKind As Label
    Friend WithEvents TxtKind As TextBox
    Friend WithEvents LblProduct As Label
    Friend WithEvents TxtProductID As TextBox
    Friend WithEvents TxtProductName As TextBox
    Friend WithEvents LblOldSerial As Label
    Friend WithEvents TxtOldSerial As TextBox
    Friend WithEvents LblNewSerial As Label
    Friend WithEvents TxtNewSerial As TextBox
    Friend WithEvents LblSaleBill As Label
    Friend WithEvents TxtSaleBill As TextBox
    Friend WithEvents LblWarranty As Label
    Friend WithEvents TxtWarranty As TextBox
    Friend WithEvents LblSymptom As Label
    Friend WithEvents TxtSymptom As TextBox
    Friend WithEvents LblPreviousDecision As Label
    Friend WithEvents TxtPreviousDecision As TextBox
    Friend WithEvents LblTransferBill As Label
    Friend WithEvents TxtTransferBill As TextBox
    Friend WithEvents LblTimeline As Label
    Friend WithEvents GroupActions As GroupBox
    Friend WithEvents LblDecision As Label
    Friend WithEvents TxtDecisionNote As TextBox
    Friend WithEvents ChkPhysicalConfirmed As CheckBox
    Friend WithEvents BtnApproveClaim As Button
    Friend WithEvents BtnRejectClaim As Button
    Friend WithEvents LblResult As Label
    Friend WithEvents BtnReplacement As Button
    Friend WithEvents BtnClaimHelp As Button
End Class
