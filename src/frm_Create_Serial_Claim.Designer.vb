<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Create_Serial_Claim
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.LblKind = New System.Windows.Forms.Label()
        Me.ComboClaimKind = New System.Windows.Forms.ComboBox()
        Me.LblClaimShop = New System.Windows.Forms.Label()
        Me.TxtClaimShop = New System.Windows.Forms.TextBox()
        Me.LblClaimSerial = New System.Windows.Forms.Label()
        Me.TxtClaimSerial = New System.Windows.Forms.TextBox()
        Me.LblSymptom = New System.Windows.Forms.Label()
        Me.TxtSymptom = New System.Windows.Forms.TextBox()
        Me.LblEligibility = New System.Windows.Forms.Label()
        Me.LblResult = New System.Windows.Forms.Label()
        Me.IntakeBottom = New System.Windows.Forms.Panel()
        Me.BtnCreateClaim = New DevExpress.XtraEditors.SimpleButton()
        Me.LblRemark = New System.Windows.Forms.Label()
        Me.TxtClaimRemark = New System.Windows.Forms.TextBox()
        Me.BtnRemovePending = New System.Windows.Forms.Button()
        Me.GroupReplacement = New System.Windows.Forms.GroupBox()
        Me.LblPreparedSerial = New System.Windows.Forms.Label()
        Me.TxtReplacementSerial = New System.Windows.Forms.TextBox()
        Me.LblReservationHint = New System.Windows.Forms.Label()
        Me.PendingReplacement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingGrid = New System.Windows.Forms.DataGridView()
        Me.PendingSequence = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingSerial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingSale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingExpiry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendingSymptom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnAddSerial = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnInspect = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.IntakeBottom.SuspendLayout()
        Me.GroupReplacement.SuspendLayout()
        CType(Me.PendingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1035, 22)
        Me.Lbl_Title.TabIndex = 52
        Me.Lbl_Title.Text = "เปิดใบเคลมสินค้า(Serial)"
        '
        'LblKind
        '
        Me.LblKind.AutoSize = True
        Me.LblKind.ForeColor = System.Drawing.Color.Black
        Me.LblKind.Location = New System.Drawing.Point(14, 24)
        Me.LblKind.Name = "LblKind"
        Me.LblKind.Size = New System.Drawing.Size(77, 16)
        Me.LblKind.TabIndex = 0
        Me.LblKind.Text = "ประเภทเคลม"
        '
        'ComboClaimKind
        '
        Me.ComboClaimKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboClaimKind.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboClaimKind.ForeColor = System.Drawing.Color.Blue
        Me.ComboClaimKind.Items.AddRange(New Object() {"เคลมลูกค้า (ขายแล้ว)", "เคลมสต็อกสาขา (ยังไม่ขาย)"})
        Me.ComboClaimKind.Location = New System.Drawing.Point(97, 19)
        Me.ComboClaimKind.Name = "ComboClaimKind"
        Me.ComboClaimKind.Size = New System.Drawing.Size(409, 26)
        Me.ComboClaimKind.TabIndex = 1
        '
        'LblClaimShop
        '
        Me.LblClaimShop.AutoSize = True
        Me.LblClaimShop.ForeColor = System.Drawing.Color.Black
        Me.LblClaimShop.Location = New System.Drawing.Point(517, 24)
        Me.LblClaimShop.Name = "LblClaimShop"
        Me.LblClaimShop.Size = New System.Drawing.Size(78, 16)
        Me.LblClaimShop.TabIndex = 2
        Me.LblClaimShop.Text = "สาขารับเคลม"
        '
        'TxtClaimShop
        '
        Me.TxtClaimShop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtClaimShop.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClaimShop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtClaimShop.Location = New System.Drawing.Point(601, 19)
        Me.TxtClaimShop.MaxLength = 50
        Me.TxtClaimShop.Name = "TxtClaimShop"
        Me.TxtClaimShop.ReadOnly = True
        Me.TxtClaimShop.Size = New System.Drawing.Size(60, 26)
        Me.TxtClaimShop.TabIndex = 3
        Me.TxtClaimShop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblClaimSerial
        '
        Me.LblClaimSerial.AutoSize = True
        Me.LblClaimSerial.ForeColor = System.Drawing.Color.Black
        Me.LblClaimSerial.Location = New System.Drawing.Point(14, 56)
        Me.LblClaimSerial.Name = "LblClaimSerial"
        Me.LblClaimSerial.Size = New System.Drawing.Size(77, 16)
        Me.LblClaimSerial.TabIndex = 4
        Me.LblClaimSerial.Text = "สแกน Serial"
        '
        'TxtClaimSerial
        '
        Me.TxtClaimSerial.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClaimSerial.ForeColor = System.Drawing.Color.Black
        Me.TxtClaimSerial.Location = New System.Drawing.Point(97, 49)
        Me.TxtClaimSerial.MaxLength = 50
        Me.TxtClaimSerial.Name = "TxtClaimSerial"
        Me.TxtClaimSerial.Size = New System.Drawing.Size(409, 26)
        Me.TxtClaimSerial.TabIndex = 5
        Me.TxtClaimSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSymptom
        '
        Me.LblSymptom.AutoSize = True
        Me.LblSymptom.ForeColor = System.Drawing.Color.Black
        Me.LblSymptom.Location = New System.Drawing.Point(29, 84)
        Me.LblSymptom.Name = "LblSymptom"
        Me.LblSymptom.Size = New System.Drawing.Size(62, 16)
        Me.LblSymptom.TabIndex = 7
        Me.LblSymptom.Text = "อาการเสีย"
        '
        'TxtSymptom
        '
        Me.TxtSymptom.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSymptom.ForeColor = System.Drawing.Color.Black
        Me.TxtSymptom.Location = New System.Drawing.Point(97, 79)
        Me.TxtSymptom.MaxLength = 500
        Me.TxtSymptom.Multiline = True
        Me.TxtSymptom.Name = "TxtSymptom"
        Me.TxtSymptom.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtSymptom.Size = New System.Drawing.Size(409, 76)
        Me.TxtSymptom.TabIndex = 8
        '
        'LblEligibility
        '
        Me.LblEligibility.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblEligibility.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEligibility.ForeColor = System.Drawing.Color.DimGray
        Me.LblEligibility.Location = New System.Drawing.Point(3, 18)
        Me.LblEligibility.Name = "LblEligibility"
        Me.LblEligibility.Size = New System.Drawing.Size(402, 57)
        Me.LblEligibility.TabIndex = 10
        Me.LblEligibility.Text = "กดปุ่มตรวจสิทธ์ก่อนเพิ่มรายการ (ระบบตรวจประกันและสถานะซ้ำอีกครั้งตอนบันทึก)"
        '
        'LblResult
        '
        Me.LblResult.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblResult.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResult.Location = New System.Drawing.Point(0, 602)
        Me.LblResult.Name = "LblResult"
        Me.LblResult.Size = New System.Drawing.Size(1035, 21)
        Me.LblResult.TabIndex = 54
        Me.LblResult.Text = "เคลม Serial · ประกันชิ้นทดแทนใช้วันหมดเดิม · เคลมสต็อกยังไม่เริ่มประกัน"
        '
        'IntakeBottom
        '
        Me.IntakeBottom.Controls.Add(Me.BtnCreateClaim)
        Me.IntakeBottom.Controls.Add(Me.LblRemark)
        Me.IntakeBottom.Controls.Add(Me.TxtClaimRemark)
        Me.IntakeBottom.Controls.Add(Me.BtnRemovePending)
        Me.IntakeBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.IntakeBottom.Location = New System.Drawing.Point(0, 546)
        Me.IntakeBottom.Name = "IntakeBottom"
        Me.IntakeBottom.Size = New System.Drawing.Size(1035, 56)
        Me.IntakeBottom.TabIndex = 55
        '
        'BtnCreateClaim
        '
        Me.BtnCreateClaim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCreateClaim.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCreateClaim.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.BtnCreateClaim.Appearance.Options.UseFont = True
        Me.BtnCreateClaim.Appearance.Options.UseForeColor = True
        Me.BtnCreateClaim.ImageOptions.Image = My.Resources.Resources.addfooter_32x32
        Me.BtnCreateClaim.Location = New System.Drawing.Point(855, 4)
        Me.BtnCreateClaim.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnCreateClaim.Name = "BtnCreateClaim"
        Me.BtnCreateClaim.Size = New System.Drawing.Size(168, 37)
        Me.BtnCreateClaim.TabIndex = 13
        Me.BtnCreateClaim.Text = "ยืนยันเปิดใบเคลม"
        '
        'LblRemark
        '
        Me.LblRemark.AutoSize = True
        Me.LblRemark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRemark.Location = New System.Drawing.Point(139, 11)
        Me.LblRemark.Name = "LblRemark"
        Me.LblRemark.Size = New System.Drawing.Size(100, 16)
        Me.LblRemark.TabIndex = 0
        Me.LblRemark.Text = "หมายเหตุใบเคลม"
        '
        'TxtClaimRemark
        '
        Me.TxtClaimRemark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClaimRemark.Location = New System.Drawing.Point(245, 7)
        Me.TxtClaimRemark.MaxLength = 500
        Me.TxtClaimRemark.Name = "TxtClaimRemark"
        Me.TxtClaimRemark.Size = New System.Drawing.Size(551, 26)
        Me.TxtClaimRemark.TabIndex = 1
        '
        'BtnRemovePending
        '
        Me.BtnRemovePending.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRemovePending.ForeColor = System.Drawing.Color.Red
        Me.BtnRemovePending.Location = New System.Drawing.Point(4, 6)
        Me.BtnRemovePending.Name = "BtnRemovePending"
        Me.BtnRemovePending.Size = New System.Drawing.Size(89, 25)
        Me.BtnRemovePending.TabIndex = 2
        Me.BtnRemovePending.Text = "ลบรายการ"
        '
        'GroupReplacement
        '
        Me.GroupReplacement.Controls.Add(Me.LblPreparedSerial)
        Me.GroupReplacement.Controls.Add(Me.TxtReplacementSerial)
        Me.GroupReplacement.Controls.Add(Me.LblReservationHint)
        Me.GroupReplacement.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupReplacement.Location = New System.Drawing.Point(699, 19)
        Me.GroupReplacement.Name = "GroupReplacement"
        Me.GroupReplacement.Size = New System.Drawing.Size(311, 165)
        Me.GroupReplacement.TabIndex = 14
        Me.GroupReplacement.TabStop = False
        Me.GroupReplacement.Text = "เตรียมชิ้นทดแทน (ถ้ามีสินค้าแล้ว)"
        '
        'LblPreparedSerial
        '
        Me.LblPreparedSerial.Location = New System.Drawing.Point(12, 23)
        Me.LblPreparedSerial.Name = "LblPreparedSerial"
        Me.LblPreparedSerial.Size = New System.Drawing.Size(344, 22)
        Me.LblPreparedSerial.TabIndex = 0
        Me.LblPreparedSerial.Text = "Serial ที่เตรียมใช้ทดแทน"
        '
        'TxtReplacementSerial
        '
        Me.TxtReplacementSerial.BackColor = System.Drawing.Color.LightYellow
        Me.TxtReplacementSerial.Location = New System.Drawing.Point(15, 48)
        Me.TxtReplacementSerial.MaxLength = 50
        Me.TxtReplacementSerial.Name = "TxtReplacementSerial"
        Me.TxtReplacementSerial.Size = New System.Drawing.Size(279, 23)
        Me.TxtReplacementSerial.TabIndex = 14
        Me.TxtReplacementSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblReservationHint
        '
        Me.LblReservationHint.ForeColor = System.Drawing.Color.DimGray
        Me.LblReservationHint.Location = New System.Drawing.Point(12, 85)
        Me.LblReservationHint.Name = "LblReservationHint"
        Me.LblReservationHint.Size = New System.Drawing.Size(344, 70)
        Me.LblReservationHint.TabIndex = 15
        Me.LblReservationHint.Text = "เว้นว่างได้ · ต้องเป็นรหัสสินค้าเดียวกันและอยู่ในสาขานี้" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "เมื่อบันทึกใบเคลม ระบบจะกันชิ้น" &
    "ทดแทนไว้" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ยังไม่ตัดสต็อกหรือเริ่มประกัน"
        '
        'PendingReplacement
        '
        Me.PendingReplacement.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PendingReplacement.HeaderText = "Serial เตรียมทดแทน"
        Me.PendingReplacement.MinimumWidth = 120
        Me.PendingReplacement.Name = "PendingReplacement"
        Me.PendingReplacement.ReadOnly = True
        Me.PendingReplacement.Width = 160
        '
        'PendingGrid
        '
        Me.PendingGrid.AllowUserToAddRows = False
        Me.PendingGrid.AllowUserToDeleteRows = False
        Me.PendingGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PendingGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.PendingGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PendingReplacement, Me.PendingSequence, Me.PendingProduct, Me.PendingName, Me.PendingSerial, Me.PendingSale, Me.PendingExpiry, Me.PendingSymptom})
        Me.PendingGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PendingGrid.Location = New System.Drawing.Point(3, 18)
        Me.PendingGrid.MultiSelect = False
        Me.PendingGrid.Name = "PendingGrid"
        Me.PendingGrid.RowHeadersVisible = False
        Me.PendingGrid.RowTemplate.Height = 28
        Me.PendingGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PendingGrid.Size = New System.Drawing.Size(1025, 254)
        Me.PendingGrid.TabIndex = 56
        '
        'PendingSequence
        '
        Me.PendingSequence.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PendingSequence.DefaultCellStyle = DataGridViewCellStyle1
        Me.PendingSequence.HeaderText = "ลำดับ"
        Me.PendingSequence.MinimumWidth = 50
        Me.PendingSequence.Name = "PendingSequence"
        Me.PendingSequence.ReadOnly = True
        Me.PendingSequence.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PendingSequence.Width = 55
        '
        'PendingProduct
        '
        Me.PendingProduct.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PendingProduct.HeaderText = "รหัสสินค้า"
        Me.PendingProduct.MinimumWidth = 90
        Me.PendingProduct.Name = "PendingProduct"
        Me.PendingProduct.ReadOnly = True
        Me.PendingProduct.Width = 125
        '
        'PendingName
        '
        Me.PendingName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PendingName.FillWeight = 45.0!
        Me.PendingName.HeaderText = "ชื่อสินค้า"
        Me.PendingName.MinimumWidth = 200
        Me.PendingName.Name = "PendingName"
        Me.PendingName.ReadOnly = True
        '
        'PendingSerial
        '
        Me.PendingSerial.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PendingSerial.HeaderText = "Serial"
        Me.PendingSerial.MinimumWidth = 90
        Me.PendingSerial.Name = "PendingSerial"
        Me.PendingSerial.ReadOnly = True
        Me.PendingSerial.Width = 145
        '
        'PendingSale
        '
        Me.PendingSale.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PendingSale.HeaderText = "ใบขาย"
        Me.PendingSale.MinimumWidth = 90
        Me.PendingSale.Name = "PendingSale"
        Me.PendingSale.ReadOnly = True
        Me.PendingSale.Width = 145
        '
        'PendingExpiry
        '
        Me.PendingExpiry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PendingExpiry.HeaderText = "หมดประกัน"
        Me.PendingExpiry.MinimumWidth = 90
        Me.PendingExpiry.Name = "PendingExpiry"
        Me.PendingExpiry.ReadOnly = True
        Me.PendingExpiry.Width = 110
        '
        'PendingSymptom
        '
        Me.PendingSymptom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PendingSymptom.FillWeight = 55.0!
        Me.PendingSymptom.HeaderText = "อาการเสีย"
        Me.PendingSymptom.MinimumWidth = 220
        Me.PendingSymptom.Name = "PendingSymptom"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.BtnAddSerial)
        Me.GroupBox1.Controls.Add(Me.BtnInspect)
        Me.GroupBox1.Controls.Add(Me.LblKind)
        Me.GroupBox1.Controls.Add(Me.LblClaimShop)
        Me.GroupBox1.Controls.Add(Me.TxtSymptom)
        Me.GroupBox1.Controls.Add(Me.TxtClaimShop)
        Me.GroupBox1.Controls.Add(Me.ComboClaimKind)
        Me.GroupBox1.Controls.Add(Me.LblSymptom)
        Me.GroupBox1.Controls.Add(Me.LblClaimSerial)
        Me.GroupBox1.Controls.Add(Me.TxtClaimSerial)
        Me.GroupBox1.Controls.Add(Me.GroupReplacement)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1031, 240)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ตรวจสอบสินค้า"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblEligibility)
        Me.GroupBox3.Location = New System.Drawing.Point(97, 159)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(408, 77)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ผลตรวจ"
        '
        'BtnAddSerial
        '
        Me.BtnAddSerial.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddSerial.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.BtnAddSerial.Appearance.Options.UseFont = True
        Me.BtnAddSerial.Appearance.Options.UseForeColor = True
        Me.BtnAddSerial.ImageOptions.Image = My.Resources.Resources.viewreset_32x32
        Me.BtnAddSerial.Location = New System.Drawing.Point(551, 118)
        Me.BtnAddSerial.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnAddSerial.Name = "BtnAddSerial"
        Me.BtnAddSerial.Size = New System.Drawing.Size(121, 37)
        Me.BtnAddSerial.TabIndex = 12
        Me.BtnAddSerial.Text = "+ เพิ่มรายการ"
        '
        'BtnInspect
        '
        Me.BtnInspect.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInspect.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.BtnInspect.Appearance.Options.UseFont = True
        Me.BtnInspect.Appearance.Options.UseForeColor = True
        Me.BtnInspect.ImageOptions.Image = My.Resources.Resources.zoom100_32x32
        Me.BtnInspect.Location = New System.Drawing.Point(551, 56)
        Me.BtnInspect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnInspect.Name = "BtnInspect"
        Me.BtnInspect.Size = New System.Drawing.Size(121, 37)
        Me.BtnInspect.TabIndex = 11
        Me.BtnInspect.Text = "ตรวจสิทธิ์"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PendingGrid)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(1031, 274)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ข้อมูลสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 22)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1035, 246)
        Me.PanelControl1.TabIndex = 57
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupBox2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 268)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1035, 278)
        Me.PanelControl2.TabIndex = 58
        '
        'frm_Create_Serial_Claim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 623)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.IntakeBottom)
        Me.Controls.Add(Me.LblResult)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_Create_Serial_Claim"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เปิดใบเคลมสินค้า(Serial)"
        Me.IntakeBottom.ResumeLayout(False)
        Me.IntakeBottom.PerformLayout()
        Me.GroupReplacement.ResumeLayout(False)
        Me.GroupReplacement.PerformLayout()
        CType(Me.PendingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LblKind As Label
    Friend WithEvents ComboClaimKind As ComboBox
    Friend WithEvents LblClaimShop As Label
    Friend WithEvents TxtClaimShop As TextBox
    Friend WithEvents LblClaimSerial As Label
    Friend WithEvents TxtClaimSerial As TextBox
    Friend WithEvents LblSymptom As Label
    Friend WithEvents TxtSymptom As TextBox
    Friend WithEvents LblEligibility As Label
    Friend WithEvents LblResult As Label
    Friend WithEvents IntakeBottom As Panel
    Friend WithEvents LblRemark As Label
    Friend WithEvents TxtClaimRemark As TextBox
    Friend WithEvents BtnRemovePending As Button
    Friend WithEvents GroupReplacement As GroupBox
    Friend WithEvents LblPreparedSerial As Label
    Friend WithEvents TxtReplacementSerial As TextBox
    Friend WithEvents LblReservationHint As Label
    Friend WithEvents PendingReplacement As DataGridViewTextBoxColumn
    Friend WithEvents PendingGrid As DataGridView
    Friend WithEvents PendingSequence As DataGridViewTextBoxColumn
    Friend WithEvents PendingProduct As DataGridViewTextBoxColumn
    Friend WithEvents PendingName As DataGridViewTextBoxColumn
    Friend WithEvents PendingSerial As DataGridViewTextBoxColumn
    Friend WithEvents PendingSale As DataGridViewTextBoxColumn
    Friend WithEvents PendingExpiry As DataGridViewTextBoxColumn
    Friend WithEvents PendingSymptom As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnCreateClaim As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAddSerial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnInspect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox3 As GroupBox
End Class
