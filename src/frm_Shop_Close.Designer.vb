<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Shop_Close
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
        Me.BtnBeginClosing = New System.Windows.Forms.Button()
        Me.BtnCancelClosing = New System.Windows.Forms.Button()
        Me.BtnAdjustGeneral = New System.Windows.Forms.Button()
        Me.BtnReviewFinance = New System.Windows.Forms.Button()
        Me.BtnFinalClose = New System.Windows.Forms.Button()
        Me.BtnCloseAll = New System.Windows.Forms.Button()
        Me.BtnOpenNext = New System.Windows.Forms.Button()
        Me.BtnCycleHistory = New System.Windows.Forms.Button()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.PanelFooter = New System.Windows.Forms.Panel()
        Me.LblShop = New System.Windows.Forms.Label()
        Me.LblPhase = New System.Windows.Forms.Label()
        Me.LblChecked = New System.Windows.Forms.Label()
        Me.LblHint = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.PreviewTabs = New System.Windows.Forms.TabControl()
        Me.SummaryTab = New System.Windows.Forms.TabPage()
        Me.SummaryGrid = New System.Windows.Forms.DataGridView()
        Me.SummaryCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaryItems = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaryUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaryResult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaryNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StockTab = New System.Windows.Forms.TabPage()
        Me.StockGrid = New System.Windows.Forms.DataGridView()
        Me.StockProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockStockType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLedgerBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockReadySerials = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockNonSoldSerialRecords = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockCachedBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockCacheDifference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.StockGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SerialTab = New System.Windows.Forms.TabPage()
        Me.SerialGrid = New System.Windows.Forms.DataGridView()
        Me.SerialSerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialStockStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialLedgerBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SerialGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransferTab = New System.Windows.Forms.TabPage()
        Me.TransferGrid = New System.Windows.Forms.DataGridView()
        Me.TransferTransferBill = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferDocumentDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferSourceShop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferDestinationShop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferDirection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.TransferGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClaimTab = New System.Windows.Forms.TabPage()
        Me.ClaimGrid = New System.Windows.Forms.DataGridView()
        Me.ClaimClaimBill = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimClaimType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimSerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimCustodyShop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ClaimGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FinanceTab = New System.Windows.Forms.TabPage()
        Me.FinanceGrid = New System.Windows.Forms.DataGridView()
        Me.FinanceSaleDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceSaleBills = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceSalesTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceTransferBills = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceDeclaredAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceConfirmedAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinancePendingTransfers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceCloseReview = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceReviewStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.FinanceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsersTab = New System.Windows.Forms.TabPage()
        Me.UsersGrid = New System.Windows.Forms.DataGridView()
        Me.UsersUsername = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsersDisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsersStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsersLinkedCycleNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.UsersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IssuesTab = New System.Windows.Forms.TabPage()
        Me.IssuesGrid = New System.Windows.Forms.DataGridView()
        Me.IssuesCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssuesReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssuesDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.IssuesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.PanelFooter.SuspendLayout()
        '
        'PanelHeader
        '
        Me.PanelHeader.Controls.Add(Me.LblShop)
        Me.PanelHeader.Controls.Add(Me.LblPhase)
        Me.PanelHeader.Controls.Add(Me.LblChecked)
        Me.PanelHeader.Controls.Add(Me.BtnRefresh)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1220, 112)
        '
        'PanelFooter
        '
        Me.PanelFooter.Controls.Add(Me.BtnBeginClosing)
        Me.PanelFooter.Controls.Add(Me.BtnCancelClosing)
        Me.PanelFooter.Controls.Add(Me.BtnAdjustGeneral)
        Me.PanelFooter.Controls.Add(Me.BtnReviewFinance)
        Me.PanelFooter.Controls.Add(Me.BtnFinalClose)
        Me.PanelFooter.Controls.Add(Me.BtnOpenNext)
        Me.PanelFooter.Controls.Add(Me.BtnCycleHistory)
        Me.PanelFooter.Controls.Add(Me.LblHint)
        Me.PanelFooter.Controls.Add(Me.BtnCloseAll)
        Me.PanelFooter.Controls.Add(Me.BtnClose)
        Me.PanelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelFooter.Location = New System.Drawing.Point(0, 570)
        Me.PanelFooter.Name = "PanelFooter"
        Me.PanelFooter.Size = New System.Drawing.Size(1220, 150)
        '
        'BtnBeginClosing
        '
        Me.BtnBeginClosing.Location = New System.Drawing.Point(16, 10)
        Me.BtnBeginClosing.Name = "BtnBeginClosing"
        Me.BtnBeginClosing.Size = New System.Drawing.Size(150, 36)
        Me.BtnBeginClosing.Text = "1. เริ่มเตรียมปิด"
        Me.BtnBeginClosing.UseVisualStyleBackColor = True
        '
        'BtnCancelClosing
        '
        Me.BtnCancelClosing.Location = New System.Drawing.Point(174, 10)
        Me.BtnCancelClosing.Name = "BtnCancelClosing"
        Me.BtnCancelClosing.Size = New System.Drawing.Size(150, 36)
        Me.BtnCancelClosing.Text = "ยกเลิกเตรียมปิด"
        Me.BtnCancelClosing.UseVisualStyleBackColor = True
        '
        'BtnAdjustGeneral
        '
        Me.BtnAdjustGeneral.Location = New System.Drawing.Point(332, 10)
        Me.BtnAdjustGeneral.Name = "BtnAdjustGeneral"
        Me.BtnAdjustGeneral.Size = New System.Drawing.Size(195, 36)
        Me.BtnAdjustGeneral.Text = "2. ปิดยอดสินค้าทั่วไป"
        Me.BtnAdjustGeneral.UseVisualStyleBackColor = True
        '
        'BtnReviewFinance
        '
        Me.BtnReviewFinance.Location = New System.Drawing.Point(535, 10)
        Me.BtnReviewFinance.Name = "BtnReviewFinance"
        Me.BtnReviewFinance.Size = New System.Drawing.Size(165, 36)
        Me.BtnReviewFinance.Text = "3. ยืนยันยอดเงิน"
        Me.BtnReviewFinance.UseVisualStyleBackColor = True
        '
        'BtnFinalClose
        '
        Me.BtnFinalClose.Location = New System.Drawing.Point(708, 10)
        Me.BtnFinalClose.Name = "BtnFinalClose"
        Me.BtnFinalClose.Size = New System.Drawing.Size(170, 36)
        Me.BtnFinalClose.Text = "4. ยืนยันปิดร้าน"
        Me.BtnFinalClose.UseVisualStyleBackColor = True
        '
        'BtnOpenNext
        '
        Me.BtnOpenNext.Location = New System.Drawing.Point(16, 10)
        Me.BtnOpenNext.Name = "BtnOpenNext"
        Me.BtnOpenNext.Size = New System.Drawing.Size(260, 36)
        Me.BtnOpenNext.Text = "เริ่มเจ้าของใหม่ / รอบใหม่"
        '
        'BtnCycleHistory
        '
        Me.BtnCycleHistory.Location = New System.Drawing.Point(886, 10)
        Me.BtnCycleHistory.Name = "BtnCycleHistory"
        Me.BtnCycleHistory.Size = New System.Drawing.Size(160, 36)
        Me.BtnCycleHistory.Text = "ประวัติรอบร้าน"
        '
        'BtnCloseAll
        '
        Me.BtnCloseAll.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BtnCloseAll.ForeColor = System.Drawing.Color.White
        Me.BtnCloseAll.Location = New System.Drawing.Point(16, 54)
        Me.BtnCloseAll.Name = "BtnCloseAll"
        Me.BtnCloseAll.Size = New System.Drawing.Size(325, 36)
        Me.BtnCloseAll.Text = "สะสางและปิดร้านครั้งเดียว"
        Me.BtnCloseAll.UseVisualStyleBackColor = False
        '
        'LblShop
        '
        Me.LblShop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblShop.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblShop.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LblShop.Location = New System.Drawing.Point(16, 10)
        Me.LblShop.Name = "LblShop"
        Me.LblShop.Size = New System.Drawing.Size(1030, 28)
        Me.LblShop.Text = "ตรวจสอบก่อนปิดร้าน"
        '
        'LblPhase
        '
        Me.LblPhase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPhase.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LblPhase.ForeColor = System.Drawing.Color.Maroon
        Me.LblPhase.Location = New System.Drawing.Point(16, 43)
        Me.LblPhase.Name = "LblPhase"
        Me.LblPhase.Size = New System.Drawing.Size(1030, 27)
        Me.LblPhase.Text = "ตรวจสอบเท่านั้น — ยังไม่เปิดการปิดร้านหรือเริ่มรอบใหม่"
        '
        'LblChecked
        '
        Me.LblChecked.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblChecked.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LblChecked.ForeColor = System.Drawing.Color.DimGray
        Me.LblChecked.Location = New System.Drawing.Point(16, 76)
        Me.LblChecked.Name = "LblChecked"
        Me.LblChecked.Size = New System.Drawing.Size(1030, 24)
        '
        'LblHint
        '
        Me.LblHint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblHint.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LblHint.ForeColor = System.Drawing.Color.DimGray
        Me.LblHint.Location = New System.Drawing.Point(16, 98)
        Me.LblHint.Name = "LblHint"
        Me.LblHint.Size = New System.Drawing.Size(1020, 48)
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRefresh.Location = New System.Drawing.Point(1064, 12)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(140, 36)
        Me.BtnRefresh.TabIndex = 0
        Me.BtnRefresh.Text = "ตรวจสอบใหม่"
        '
        'BtnClose
        '
        Me.BtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Location = New System.Drawing.Point(1064, 13)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(140, 36)
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.Text = "ปิดหน้าต่าง"
        '
        'PreviewTabs
        '
        Me.PreviewTabs.Controls.Add(Me.SummaryTab)
        Me.PreviewTabs.Controls.Add(Me.StockTab)
        Me.PreviewTabs.Controls.Add(Me.SerialTab)
        Me.PreviewTabs.Controls.Add(Me.TransferTab)
        Me.PreviewTabs.Controls.Add(Me.ClaimTab)
        Me.PreviewTabs.Controls.Add(Me.FinanceTab)
        Me.PreviewTabs.Controls.Add(Me.UsersTab)
        Me.PreviewTabs.Controls.Add(Me.IssuesTab)
        Me.PreviewTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewTabs.Location = New System.Drawing.Point(0, 112)
        Me.PreviewTabs.Name = "PreviewTabs"
        Me.PreviewTabs.ShowToolTips = True
        Me.PreviewTabs.Size = New System.Drawing.Size(1220, 458)
        Me.PreviewTabs.TabIndex = 1
        '
        'SummaryTab
        '
        Me.SummaryTab.Controls.Add(Me.SummaryGrid)
        Me.SummaryTab.Location = New System.Drawing.Point(4, 30)
        Me.SummaryTab.Name = "SummaryTab"
        Me.SummaryTab.Padding = New System.Windows.Forms.Padding(6)
        Me.SummaryTab.Size = New System.Drawing.Size(1212, 424)
        Me.SummaryTab.Text = "ภาพรวม"
        '
        'SummaryGrid
        '
        Me.SummaryGrid.AllowUserToAddRows = False
        Me.SummaryGrid.AllowUserToDeleteRows = False
        Me.SummaryGrid.AllowUserToOrderColumns = True
        Me.SummaryGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.SummaryGrid.AutoGenerateColumns = False
        Me.SummaryGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SummaryGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.SummaryGrid.BackgroundColor = System.Drawing.Color.White
        Me.SummaryGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.SummaryGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SummaryCategory, Me.SummaryItems, Me.SummaryUnit, Me.SummaryResult, Me.SummaryNote})
        Me.SummaryGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.SummaryGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SummaryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SummaryGrid.EnableHeadersVisualStyles = False
        Me.SummaryGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SummaryGrid.Location = New System.Drawing.Point(6, 6)
        Me.SummaryGrid.MultiSelect = False
        Me.SummaryGrid.Name = "SummaryGrid"
        Me.SummaryGrid.ReadOnly = True
        Me.SummaryGrid.RowHeadersVisible = False
        Me.SummaryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SummaryGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'SummaryCategory
        '
        Me.SummaryCategory.DataPropertyName = "Category"
        Me.SummaryCategory.HeaderText = "รายการตรวจ"
        Me.SummaryCategory.MinimumWidth = 70
        Me.SummaryCategory.Name = "SummaryCategory"
        Me.SummaryCategory.ReadOnly = True
        Me.SummaryCategory.FillWeight = 210.0!
        '
        'SummaryItems
        '
        Me.SummaryItems.DataPropertyName = "Items"
        Me.SummaryItems.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SummaryItems.DefaultCellStyle.Format = "0"
        Me.SummaryItems.HeaderText = "จำนวน"
        Me.SummaryItems.MinimumWidth = 70
        Me.SummaryItems.Name = "SummaryItems"
        Me.SummaryItems.ReadOnly = True
        Me.SummaryItems.FillWeight = 75.0!
        '
        'SummaryUnit
        '
        Me.SummaryUnit.DataPropertyName = "Unit"
        Me.SummaryUnit.HeaderText = "หน่วย"
        Me.SummaryUnit.MinimumWidth = 70
        Me.SummaryUnit.Name = "SummaryUnit"
        Me.SummaryUnit.ReadOnly = True
        Me.SummaryUnit.FillWeight = 70.0!
        '
        'SummaryResult
        '
        Me.SummaryResult.DataPropertyName = "Result"
        Me.SummaryResult.HeaderText = "ผลตรวจ"
        Me.SummaryResult.MinimumWidth = 70
        Me.SummaryResult.Name = "SummaryResult"
        Me.SummaryResult.ReadOnly = True
        Me.SummaryResult.FillWeight = 135.0!
        '
        'SummaryNote
        '
        Me.SummaryNote.DataPropertyName = "Note"
        Me.SummaryNote.HeaderText = "รายละเอียด"
        Me.SummaryNote.MinimumWidth = 70
        Me.SummaryNote.Name = "SummaryNote"
        Me.SummaryNote.ReadOnly = True
        Me.SummaryNote.FillWeight = 530.0!
        '
        'StockTab
        '
        Me.StockTab.Controls.Add(Me.StockGrid)
        Me.StockTab.Location = New System.Drawing.Point(4, 30)
        Me.StockTab.Name = "StockTab"
        Me.StockTab.Padding = New System.Windows.Forms.Padding(6)
        Me.StockTab.Size = New System.Drawing.Size(1212, 424)
        Me.StockTab.Text = "สินค้าคงเหลือ"
        '
        'StockGrid
        '
        Me.StockGrid.AllowUserToAddRows = False
        Me.StockGrid.AllowUserToDeleteRows = False
        Me.StockGrid.AllowUserToOrderColumns = True
        Me.StockGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.StockGrid.AutoGenerateColumns = False
        Me.StockGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StockGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.StockGrid.BackgroundColor = System.Drawing.Color.White
        Me.StockGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.StockGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StockGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StockGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockProductID, Me.StockProductName, Me.StockStockType, Me.StockLedgerBalance, Me.StockReadySerials, Me.StockNonSoldSerialRecords, Me.StockCachedBalance, Me.StockCacheDifference})
        Me.StockGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.StockGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StockGrid.EnableHeadersVisualStyles = False
        Me.StockGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.StockGrid.Location = New System.Drawing.Point(6, 6)
        Me.StockGrid.MultiSelect = False
        Me.StockGrid.Name = "StockGrid"
        Me.StockGrid.ReadOnly = True
        Me.StockGrid.RowHeadersVisible = False
        Me.StockGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'StockProductID
        '
        Me.StockProductID.DataPropertyName = "Product_ID"
        Me.StockProductID.HeaderText = "รหัสสินค้า"
        Me.StockProductID.MinimumWidth = 70
        Me.StockProductID.Name = "StockProductID"
        Me.StockProductID.ReadOnly = True
        Me.StockProductID.FillWeight = 130.0!
        '
        'StockProductName
        '
        Me.StockProductName.DataPropertyName = "Product_Name"
        Me.StockProductName.HeaderText = "ชื่อสินค้า"
        Me.StockProductName.MinimumWidth = 70
        Me.StockProductName.Name = "StockProductName"
        Me.StockProductName.ReadOnly = True
        Me.StockProductName.FillWeight = 260.0!
        '
        'StockStockType
        '
        Me.StockStockType.DataPropertyName = "Stock_Type"
        Me.StockStockType.HeaderText = "ประเภท"
        Me.StockStockType.MinimumWidth = 70
        Me.StockStockType.Name = "StockStockType"
        Me.StockStockType.ReadOnly = True
        Me.StockStockType.FillWeight = 150.0!
        '
        'StockLedgerBalance
        '
        Me.StockLedgerBalance.DataPropertyName = "Ledger_Balance"
        Me.StockLedgerBalance.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockLedgerBalance.DefaultCellStyle.Format = "0.####"
        Me.StockLedgerBalance.HeaderText = "ยอดเคลื่อนไหว"
        Me.StockLedgerBalance.MinimumWidth = 70
        Me.StockLedgerBalance.Name = "StockLedgerBalance"
        Me.StockLedgerBalance.ReadOnly = True
        Me.StockLedgerBalance.FillWeight = 110.0!
        '
        'StockReadySerials
        '
        Me.StockReadySerials.DataPropertyName = "Ready_Serials"
        Me.StockReadySerials.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockReadySerials.DefaultCellStyle.Format = "0"
        Me.StockReadySerials.HeaderText = "Serial รับเข้า"
        Me.StockReadySerials.MinimumWidth = 70
        Me.StockReadySerials.Name = "StockReadySerials"
        Me.StockReadySerials.ReadOnly = True
        Me.StockReadySerials.FillWeight = 100.0!
        '
        'StockNonSoldSerialRecords
        '
        Me.StockNonSoldSerialRecords.DataPropertyName = "NonSold_Serial_Records"
        Me.StockNonSoldSerialRecords.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockNonSoldSerialRecords.DefaultCellStyle.Format = "0"
        Me.StockNonSoldSerialRecords.HeaderText = "ทะเบียนยังไม่ขาย"
        Me.StockNonSoldSerialRecords.MinimumWidth = 70
        Me.StockNonSoldSerialRecords.Name = "StockNonSoldSerialRecords"
        Me.StockNonSoldSerialRecords.ReadOnly = True
        Me.StockNonSoldSerialRecords.FillWeight = 115.0!
        '
        'StockCachedBalance
        '
        Me.StockCachedBalance.DataPropertyName = "Cached_Balance"
        Me.StockCachedBalance.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockCachedBalance.DefaultCellStyle.Format = "0.####"
        Me.StockCachedBalance.HeaderText = "ยอดสรุป"
        Me.StockCachedBalance.MinimumWidth = 70
        Me.StockCachedBalance.Name = "StockCachedBalance"
        Me.StockCachedBalance.ReadOnly = True
        Me.StockCachedBalance.FillWeight = 95.0!
        '
        'StockCacheDifference
        '
        Me.StockCacheDifference.DataPropertyName = "Cache_Difference"
        Me.StockCacheDifference.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockCacheDifference.DefaultCellStyle.Format = "0.####"
        Me.StockCacheDifference.HeaderText = "ผลต่างยอดสรุป"
        Me.StockCacheDifference.MinimumWidth = 70
        Me.StockCacheDifference.Name = "StockCacheDifference"
        Me.StockCacheDifference.ReadOnly = True
        Me.StockCacheDifference.FillWeight = 115.0!
        '
        'SerialTab
        '
        Me.SerialTab.Controls.Add(Me.SerialGrid)
        Me.SerialTab.Location = New System.Drawing.Point(4, 30)
        Me.SerialTab.Name = "SerialTab"
        Me.SerialTab.Padding = New System.Windows.Forms.Padding(6)
        Me.SerialTab.Size = New System.Drawing.Size(1212, 424)
        Me.SerialTab.Text = "ทะเบียน Serial"
        '
        'SerialGrid
        '
        Me.SerialGrid.AllowUserToAddRows = False
        Me.SerialGrid.AllowUserToDeleteRows = False
        Me.SerialGrid.AllowUserToOrderColumns = True
        Me.SerialGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.SerialGrid.AutoGenerateColumns = False
        Me.SerialGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SerialGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.SerialGrid.BackgroundColor = System.Drawing.Color.White
        Me.SerialGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.SerialGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SerialGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SerialGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialSerialNo, Me.SerialProductID, Me.SerialProductName, Me.SerialStockStatus, Me.SerialLedgerBalance})
        Me.SerialGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.SerialGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SerialGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SerialGrid.EnableHeadersVisualStyles = False
        Me.SerialGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SerialGrid.Location = New System.Drawing.Point(6, 6)
        Me.SerialGrid.MultiSelect = False
        Me.SerialGrid.Name = "SerialGrid"
        Me.SerialGrid.ReadOnly = True
        Me.SerialGrid.RowHeadersVisible = False
        Me.SerialGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SerialGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'SerialSerialNo
        '
        Me.SerialSerialNo.DataPropertyName = "Serial_No"
        Me.SerialSerialNo.HeaderText = "Serial"
        Me.SerialSerialNo.MinimumWidth = 70
        Me.SerialSerialNo.Name = "SerialSerialNo"
        Me.SerialSerialNo.ReadOnly = True
        Me.SerialSerialNo.FillWeight = 170.0!
        '
        'SerialProductID
        '
        Me.SerialProductID.DataPropertyName = "Product_ID"
        Me.SerialProductID.HeaderText = "รหัสสินค้า"
        Me.SerialProductID.MinimumWidth = 70
        Me.SerialProductID.Name = "SerialProductID"
        Me.SerialProductID.ReadOnly = True
        Me.SerialProductID.FillWeight = 145.0!
        '
        'SerialProductName
        '
        Me.SerialProductName.DataPropertyName = "Product_Name"
        Me.SerialProductName.HeaderText = "ชื่อสินค้า"
        Me.SerialProductName.MinimumWidth = 70
        Me.SerialProductName.Name = "SerialProductName"
        Me.SerialProductName.ReadOnly = True
        Me.SerialProductName.FillWeight = 330.0!
        '
        'SerialStockStatus
        '
        Me.SerialStockStatus.DataPropertyName = "Stock_Status"
        Me.SerialStockStatus.HeaderText = "สถานะทะเบียน"
        Me.SerialStockStatus.MinimumWidth = 70
        Me.SerialStockStatus.Name = "SerialStockStatus"
        Me.SerialStockStatus.ReadOnly = True
        Me.SerialStockStatus.FillWeight = 230.0!
        '
        'SerialLedgerBalance
        '
        Me.SerialLedgerBalance.DataPropertyName = "Ledger_Balance"
        Me.SerialLedgerBalance.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SerialLedgerBalance.DefaultCellStyle.Format = "0.####"
        Me.SerialLedgerBalance.HeaderText = "ยอดเคลื่อนไหวในร้าน"
        Me.SerialLedgerBalance.MinimumWidth = 70
        Me.SerialLedgerBalance.Name = "SerialLedgerBalance"
        Me.SerialLedgerBalance.ReadOnly = True
        Me.SerialLedgerBalance.FillWeight = 155.0!
        '
        'TransferTab
        '
        Me.TransferTab.Controls.Add(Me.TransferGrid)
        Me.TransferTab.Location = New System.Drawing.Point(4, 30)
        Me.TransferTab.Name = "TransferTab"
        Me.TransferTab.Padding = New System.Windows.Forms.Padding(6)
        Me.TransferTab.Size = New System.Drawing.Size(1212, 424)
        Me.TransferTab.Text = "ใบโอนค้าง"
        '
        'TransferGrid
        '
        Me.TransferGrid.AllowUserToAddRows = False
        Me.TransferGrid.AllowUserToDeleteRows = False
        Me.TransferGrid.AllowUserToOrderColumns = True
        Me.TransferGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TransferGrid.AutoGenerateColumns = False
        Me.TransferGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TransferGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.TransferGrid.BackgroundColor = System.Drawing.Color.White
        Me.TransferGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.TransferGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TransferGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransferGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TransferTransferBill, Me.TransferDocumentDate, Me.TransferSourceShop, Me.TransferDestinationShop, Me.TransferDirection, Me.TransferQuantity, Me.TransferStatus})
        Me.TransferGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.TransferGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransferGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferGrid.EnableHeadersVisualStyles = False
        Me.TransferGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TransferGrid.Location = New System.Drawing.Point(6, 6)
        Me.TransferGrid.MultiSelect = False
        Me.TransferGrid.Name = "TransferGrid"
        Me.TransferGrid.ReadOnly = True
        Me.TransferGrid.RowHeadersVisible = False
        Me.TransferGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransferGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'TransferTransferBill
        '
        Me.TransferTransferBill.DataPropertyName = "Transfer_Bill"
        Me.TransferTransferBill.HeaderText = "เลขใบโอน"
        Me.TransferTransferBill.MinimumWidth = 70
        Me.TransferTransferBill.Name = "TransferTransferBill"
        Me.TransferTransferBill.ReadOnly = True
        Me.TransferTransferBill.FillWeight = 180.0!
        '
        'TransferDocumentDate
        '
        Me.TransferDocumentDate.DataPropertyName = "Document_Date"
        Me.TransferDocumentDate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TransferDocumentDate.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.TransferDocumentDate.HeaderText = "วันที่"
        Me.TransferDocumentDate.MinimumWidth = 70
        Me.TransferDocumentDate.Name = "TransferDocumentDate"
        Me.TransferDocumentDate.ReadOnly = True
        Me.TransferDocumentDate.FillWeight = 115.0!
        '
        'TransferSourceShop
        '
        Me.TransferSourceShop.DataPropertyName = "Source_Shop"
        Me.TransferSourceShop.HeaderText = "ต้นทาง"
        Me.TransferSourceShop.MinimumWidth = 70
        Me.TransferSourceShop.Name = "TransferSourceShop"
        Me.TransferSourceShop.ReadOnly = True
        Me.TransferSourceShop.FillWeight = 105.0!
        '
        'TransferDestinationShop
        '
        Me.TransferDestinationShop.DataPropertyName = "Destination_Shop"
        Me.TransferDestinationShop.HeaderText = "ปลายทาง"
        Me.TransferDestinationShop.MinimumWidth = 70
        Me.TransferDestinationShop.Name = "TransferDestinationShop"
        Me.TransferDestinationShop.ReadOnly = True
        Me.TransferDestinationShop.FillWeight = 105.0!
        '
        'TransferDirection
        '
        Me.TransferDirection.DataPropertyName = "Direction"
        Me.TransferDirection.HeaderText = "ทิศทาง"
        Me.TransferDirection.MinimumWidth = 70
        Me.TransferDirection.Name = "TransferDirection"
        Me.TransferDirection.ReadOnly = True
        Me.TransferDirection.FillWeight = 130.0!
        '
        'TransferQuantity
        '
        Me.TransferQuantity.DataPropertyName = "Quantity"
        Me.TransferQuantity.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TransferQuantity.DefaultCellStyle.Format = "0.####"
        Me.TransferQuantity.HeaderText = "จำนวน"
        Me.TransferQuantity.MinimumWidth = 70
        Me.TransferQuantity.Name = "TransferQuantity"
        Me.TransferQuantity.ReadOnly = True
        Me.TransferQuantity.FillWeight = 100.0!
        '
        'TransferStatus
        '
        Me.TransferStatus.DataPropertyName = "Status"
        Me.TransferStatus.HeaderText = "สถานะ"
        Me.TransferStatus.MinimumWidth = 70
        Me.TransferStatus.Name = "TransferStatus"
        Me.TransferStatus.ReadOnly = True
        Me.TransferStatus.FillWeight = 200.0!
        '
        'ClaimTab
        '
        Me.ClaimTab.Controls.Add(Me.ClaimGrid)
        Me.ClaimTab.Location = New System.Drawing.Point(4, 30)
        Me.ClaimTab.Name = "ClaimTab"
        Me.ClaimTab.Padding = New System.Windows.Forms.Padding(6)
        Me.ClaimTab.Size = New System.Drawing.Size(1212, 424)
        Me.ClaimTab.Text = "เคลมค้าง"
        '
        'ClaimGrid
        '
        Me.ClaimGrid.AllowUserToAddRows = False
        Me.ClaimGrid.AllowUserToDeleteRows = False
        Me.ClaimGrid.AllowUserToOrderColumns = True
        Me.ClaimGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ClaimGrid.AutoGenerateColumns = False
        Me.ClaimGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ClaimGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.ClaimGrid.BackgroundColor = System.Drawing.Color.White
        Me.ClaimGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.ClaimGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ClaimGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClaimGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClaimClaimBill, Me.ClaimClaimType, Me.ClaimProductID, Me.ClaimSerialNo, Me.ClaimQuantity, Me.ClaimStatus, Me.ClaimCustodyShop})
        Me.ClaimGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.ClaimGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ClaimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClaimGrid.EnableHeadersVisualStyles = False
        Me.ClaimGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ClaimGrid.Location = New System.Drawing.Point(6, 6)
        Me.ClaimGrid.MultiSelect = False
        Me.ClaimGrid.Name = "ClaimGrid"
        Me.ClaimGrid.ReadOnly = True
        Me.ClaimGrid.RowHeadersVisible = False
        Me.ClaimGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClaimGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'ClaimClaimBill
        '
        Me.ClaimClaimBill.DataPropertyName = "Claim_Bill"
        Me.ClaimClaimBill.HeaderText = "เลขใบเคลม"
        Me.ClaimClaimBill.MinimumWidth = 70
        Me.ClaimClaimBill.Name = "ClaimClaimBill"
        Me.ClaimClaimBill.ReadOnly = True
        Me.ClaimClaimBill.FillWeight = 180.0!
        '
        'ClaimClaimType
        '
        Me.ClaimClaimType.DataPropertyName = "Claim_Type"
        Me.ClaimClaimType.HeaderText = "ประเภท"
        Me.ClaimClaimType.MinimumWidth = 70
        Me.ClaimClaimType.Name = "ClaimClaimType"
        Me.ClaimClaimType.ReadOnly = True
        Me.ClaimClaimType.FillWeight = 140.0!
        '
        'ClaimProductID
        '
        Me.ClaimProductID.DataPropertyName = "Product_ID"
        Me.ClaimProductID.HeaderText = "รหัสสินค้า"
        Me.ClaimProductID.MinimumWidth = 70
        Me.ClaimProductID.Name = "ClaimProductID"
        Me.ClaimProductID.ReadOnly = True
        Me.ClaimProductID.FillWeight = 135.0!
        '
        'ClaimSerialNo
        '
        Me.ClaimSerialNo.DataPropertyName = "Serial_No"
        Me.ClaimSerialNo.HeaderText = "Serial เดิม"
        Me.ClaimSerialNo.MinimumWidth = 70
        Me.ClaimSerialNo.Name = "ClaimSerialNo"
        Me.ClaimSerialNo.ReadOnly = True
        Me.ClaimSerialNo.FillWeight = 180.0!
        '
        'ClaimQuantity
        '
        Me.ClaimQuantity.DataPropertyName = "Quantity"
        Me.ClaimQuantity.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ClaimQuantity.DefaultCellStyle.Format = "0.####"
        Me.ClaimQuantity.HeaderText = "จำนวน"
        Me.ClaimQuantity.MinimumWidth = 70
        Me.ClaimQuantity.Name = "ClaimQuantity"
        Me.ClaimQuantity.ReadOnly = True
        Me.ClaimQuantity.FillWeight = 80.0!
        '
        'ClaimStatus
        '
        Me.ClaimStatus.DataPropertyName = "Status"
        Me.ClaimStatus.HeaderText = "สถานะ"
        Me.ClaimStatus.MinimumWidth = 70
        Me.ClaimStatus.Name = "ClaimStatus"
        Me.ClaimStatus.ReadOnly = True
        Me.ClaimStatus.FillWeight = 180.0!
        '
        'ClaimCustodyShop
        '
        Me.ClaimCustodyShop.DataPropertyName = "Custody_Shop"
        Me.ClaimCustodyShop.HeaderText = "ร้านดูแลชิ้นเดิม"
        Me.ClaimCustodyShop.MinimumWidth = 70
        Me.ClaimCustodyShop.Name = "ClaimCustodyShop"
        Me.ClaimCustodyShop.ReadOnly = True
        Me.ClaimCustodyShop.FillWeight = 120.0!
        '
        'FinanceTab
        '
        Me.FinanceTab.Controls.Add(Me.FinanceGrid)
        Me.FinanceTab.Location = New System.Drawing.Point(4, 30)
        Me.FinanceTab.Name = "FinanceTab"
        Me.FinanceTab.Padding = New System.Windows.Forms.Padding(6)
        Me.FinanceTab.Size = New System.Drawing.Size(1212, 424)
        Me.FinanceTab.Text = "ยอดเงิน / วันขาย"
        '
        'FinanceGrid
        '
        Me.FinanceGrid.AllowUserToAddRows = False
        Me.FinanceGrid.AllowUserToDeleteRows = False
        Me.FinanceGrid.AllowUserToOrderColumns = True
        Me.FinanceGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.FinanceGrid.AutoGenerateColumns = False
        Me.FinanceGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.FinanceGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.FinanceGrid.BackgroundColor = System.Drawing.Color.White
        Me.FinanceGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.FinanceGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FinanceGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FinanceGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FinanceSaleDate, Me.FinanceSaleBills, Me.FinanceSalesTotal, Me.FinanceTransferBills, Me.FinanceDeclaredAmount, Me.FinanceConfirmedAmount, Me.FinancePendingTransfers, Me.FinanceReviewStatus, Me.FinanceCloseReview})
        Me.FinanceGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.FinanceGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FinanceGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinanceGrid.EnableHeadersVisualStyles = False
        Me.FinanceGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FinanceGrid.Location = New System.Drawing.Point(6, 6)
        Me.FinanceGrid.MultiSelect = False
        Me.FinanceGrid.Name = "FinanceGrid"
        Me.FinanceGrid.ReadOnly = True
        Me.FinanceGrid.RowHeadersVisible = False
        Me.FinanceGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FinanceGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'FinanceSaleDate
        '
        Me.FinanceSaleDate.DataPropertyName = "Sale_Date"
        Me.FinanceSaleDate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceSaleDate.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.FinanceSaleDate.HeaderText = "วันขาย"
        Me.FinanceSaleDate.MinimumWidth = 70
        Me.FinanceSaleDate.Name = "FinanceSaleDate"
        Me.FinanceSaleDate.ReadOnly = True
        Me.FinanceSaleDate.FillWeight = 110.0!
        '
        'FinanceSaleBills
        '
        Me.FinanceSaleBills.DataPropertyName = "Sale_Bills"
        Me.FinanceSaleBills.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceSaleBills.DefaultCellStyle.Format = "0"
        Me.FinanceSaleBills.HeaderText = "บิลขาย"
        Me.FinanceSaleBills.MinimumWidth = 70
        Me.FinanceSaleBills.Name = "FinanceSaleBills"
        Me.FinanceSaleBills.ReadOnly = True
        Me.FinanceSaleBills.FillWeight = 80.0!
        '
        'FinanceSalesTotal
        '
        Me.FinanceSalesTotal.DataPropertyName = "Sales_Total"
        Me.FinanceSalesTotal.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceSalesTotal.DefaultCellStyle.Format = "N2"
        Me.FinanceSalesTotal.HeaderText = "ยอดขาย"
        Me.FinanceSalesTotal.MinimumWidth = 70
        Me.FinanceSalesTotal.Name = "FinanceSalesTotal"
        Me.FinanceSalesTotal.ReadOnly = True
        Me.FinanceSalesTotal.FillWeight = 130.0!
        '
        'FinanceTransferBills
        '
        Me.FinanceTransferBills.DataPropertyName = "Transfer_Bills"
        Me.FinanceTransferBills.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceTransferBills.DefaultCellStyle.Format = "0"
        Me.FinanceTransferBills.HeaderText = "ใบส่งยอด"
        Me.FinanceTransferBills.MinimumWidth = 70
        Me.FinanceTransferBills.Name = "FinanceTransferBills"
        Me.FinanceTransferBills.ReadOnly = True
        Me.FinanceTransferBills.FillWeight = 90.0!
        '
        'FinanceDeclaredAmount
        '
        Me.FinanceDeclaredAmount.DataPropertyName = "Declared_Amount"
        Me.FinanceDeclaredAmount.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceDeclaredAmount.DefaultCellStyle.Format = "N2"
        Me.FinanceDeclaredAmount.HeaderText = "ยอดแจ้งโอน"
        Me.FinanceDeclaredAmount.MinimumWidth = 70
        Me.FinanceDeclaredAmount.Name = "FinanceDeclaredAmount"
        Me.FinanceDeclaredAmount.ReadOnly = True
        Me.FinanceDeclaredAmount.FillWeight = 130.0!
        '
        'FinanceConfirmedAmount
        '
        Me.FinanceConfirmedAmount.DataPropertyName = "Confirmed_Amount"
        Me.FinanceConfirmedAmount.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceConfirmedAmount.DefaultCellStyle.Format = "N2"
        Me.FinanceConfirmedAmount.HeaderText = "ยอดยืนยัน"
        Me.FinanceConfirmedAmount.MinimumWidth = 70
        Me.FinanceConfirmedAmount.Name = "FinanceConfirmedAmount"
        Me.FinanceConfirmedAmount.ReadOnly = True
        Me.FinanceConfirmedAmount.FillWeight = 130.0!
        '
        'FinancePendingTransfers
        '
        Me.FinancePendingTransfers.DataPropertyName = "Pending_Transfers"
        Me.FinancePendingTransfers.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinancePendingTransfers.DefaultCellStyle.Format = "0"
        Me.FinancePendingTransfers.HeaderText = "ใบโอนเงินค้าง"
        Me.FinancePendingTransfers.MinimumWidth = 70
        Me.FinancePendingTransfers.Name = "FinancePendingTransfers"
        Me.FinancePendingTransfers.ReadOnly = True
        Me.FinancePendingTransfers.FillWeight = 110.0!
        '
        'FinanceCloseReview
        '
        Me.FinanceCloseReview.DataPropertyName = "Close_Review_Status"
        Me.FinanceCloseReview.HeaderText = "ยืนยันสะสางก่อนปิดร้าน"
        Me.FinanceCloseReview.MinimumWidth = 150
        Me.FinanceCloseReview.Name = "FinanceCloseReview"
        Me.FinanceCloseReview.ReadOnly = True
        '
        'FinanceReviewStatus
        '
        Me.FinanceReviewStatus.DataPropertyName = "Review_Status"
        Me.FinanceReviewStatus.HeaderText = "ผลตรวจเอกสาร"
        Me.FinanceReviewStatus.MinimumWidth = 70
        Me.FinanceReviewStatus.Name = "FinanceReviewStatus"
        Me.FinanceReviewStatus.ReadOnly = True
        Me.FinanceReviewStatus.FillWeight = 190.0!
        '
        'UsersTab
        '
        Me.UsersTab.Controls.Add(Me.UsersGrid)
        Me.UsersTab.Location = New System.Drawing.Point(4, 30)
        Me.UsersTab.Name = "UsersTab"
        Me.UsersTab.Padding = New System.Windows.Forms.Padding(6)
        Me.UsersTab.Size = New System.Drawing.Size(1212, 424)
        Me.UsersTab.Text = "ผู้ใช้งาน"
        '
        'UsersGrid
        '
        Me.UsersGrid.AllowUserToAddRows = False
        Me.UsersGrid.AllowUserToDeleteRows = False
        Me.UsersGrid.AllowUserToOrderColumns = True
        Me.UsersGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UsersGrid.AutoGenerateColumns = False
        Me.UsersGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.UsersGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.UsersGrid.BackgroundColor = System.Drawing.Color.White
        Me.UsersGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UsersGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UsersGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsersGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UsersUsername, Me.UsersDisplayName, Me.UsersStatus, Me.UsersLinkedCycleNo})
        Me.UsersGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.UsersGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UsersGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UsersGrid.EnableHeadersVisualStyles = False
        Me.UsersGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.UsersGrid.Location = New System.Drawing.Point(6, 6)
        Me.UsersGrid.MultiSelect = False
        Me.UsersGrid.Name = "UsersGrid"
        Me.UsersGrid.ReadOnly = True
        Me.UsersGrid.RowHeadersVisible = False
        Me.UsersGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UsersGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'UsersUsername
        '
        Me.UsersUsername.DataPropertyName = "Username"
        Me.UsersUsername.HeaderText = "ชื่อผู้ใช้"
        Me.UsersUsername.MinimumWidth = 70
        Me.UsersUsername.Name = "UsersUsername"
        Me.UsersUsername.ReadOnly = True
        Me.UsersUsername.FillWeight = 210.0!
        '
        'UsersDisplayName
        '
        Me.UsersDisplayName.DataPropertyName = "Display_Name"
        Me.UsersDisplayName.HeaderText = "ชื่อผู้ใช้งาน"
        Me.UsersDisplayName.MinimumWidth = 70
        Me.UsersDisplayName.Name = "UsersDisplayName"
        Me.UsersDisplayName.ReadOnly = True
        Me.UsersDisplayName.FillWeight = 350.0!
        '
        'UsersStatus
        '
        Me.UsersStatus.DataPropertyName = "Status"
        Me.UsersStatus.HeaderText = "สถานะ"
        Me.UsersStatus.MinimumWidth = 70
        Me.UsersStatus.Name = "UsersStatus"
        Me.UsersStatus.ReadOnly = True
        Me.UsersStatus.FillWeight = 180.0!
        '
        'UsersLinkedCycleNo
        '
        Me.UsersLinkedCycleNo.DataPropertyName = "Linked_Cycle_No"
        Me.UsersLinkedCycleNo.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UsersLinkedCycleNo.DefaultCellStyle.Format = "0"
        Me.UsersLinkedCycleNo.HeaderText = "รอบที่ผูกข้อมูล"
        Me.UsersLinkedCycleNo.MinimumWidth = 70
        Me.UsersLinkedCycleNo.Name = "UsersLinkedCycleNo"
        Me.UsersLinkedCycleNo.ReadOnly = True
        Me.UsersLinkedCycleNo.FillWeight = 180.0!
        '
        'IssuesTab
        '
        Me.IssuesTab.Controls.Add(Me.IssuesGrid)
        Me.IssuesTab.Location = New System.Drawing.Point(4, 30)
        Me.IssuesTab.Name = "IssuesTab"
        Me.IssuesTab.Padding = New System.Windows.Forms.Padding(6)
        Me.IssuesTab.Size = New System.Drawing.Size(1212, 424)
        Me.IssuesTab.Text = "ข้อมูลที่ต้องตรวจ"
        '
        'IssuesGrid
        '
        Me.IssuesGrid.AllowUserToAddRows = False
        Me.IssuesGrid.AllowUserToDeleteRows = False
        Me.IssuesGrid.AllowUserToOrderColumns = True
        Me.IssuesGrid.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.IssuesGrid.AutoGenerateColumns = False
        Me.IssuesGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IssuesGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.IssuesGrid.BackgroundColor = System.Drawing.Color.White
        Me.IssuesGrid.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.IssuesGrid.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.IssuesGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IssuesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IssuesCategory, Me.IssuesReference, Me.IssuesDetail})
        Me.IssuesGrid.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.IssuesGrid.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IssuesGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IssuesGrid.EnableHeadersVisualStyles = False
        Me.IssuesGrid.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.IssuesGrid.Location = New System.Drawing.Point(6, 6)
        Me.IssuesGrid.MultiSelect = False
        Me.IssuesGrid.Name = "IssuesGrid"
        Me.IssuesGrid.ReadOnly = True
        Me.IssuesGrid.RowHeadersVisible = False
        Me.IssuesGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IssuesGrid.Size = New System.Drawing.Size(1200, 412)
        '
        'IssuesCategory
        '
        Me.IssuesCategory.DataPropertyName = "Category"
        Me.IssuesCategory.HeaderText = "ประเภท"
        Me.IssuesCategory.MinimumWidth = 70
        Me.IssuesCategory.Name = "IssuesCategory"
        Me.IssuesCategory.ReadOnly = True
        Me.IssuesCategory.FillWeight = 210.0!
        '
        'IssuesReference
        '
        Me.IssuesReference.DataPropertyName = "Reference"
        Me.IssuesReference.HeaderText = "รายการอ้างอิง"
        Me.IssuesReference.MinimumWidth = 70
        Me.IssuesReference.Name = "IssuesReference"
        Me.IssuesReference.ReadOnly = True
        Me.IssuesReference.FillWeight = 220.0!
        '
        'IssuesDetail
        '
        Me.IssuesDetail.DataPropertyName = "Detail"
        Me.IssuesDetail.HeaderText = "รายละเอียด"
        Me.IssuesDetail.MinimumWidth = 70
        Me.IssuesDetail.Name = "IssuesDetail"
        Me.IssuesDetail.ReadOnly = True
        Me.IssuesDetail.FillWeight = 600.0!
        '
        'frm_Shop_Close
        '
        Me.Controls.Add(Me.PreviewTabs)
        Me.Controls.Add(Me.PanelFooter)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "frm_Shop_Close"
        Me.Text = "ตรวจสอบก่อนปิดร้าน / เตรียมรอบร้านใหม่"
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1220, 720)
        Me.MinimumSize = New System.Drawing.Size(1220, 680)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.CancelButton = Me.BtnClose
        Me.ShowInTaskbar = False
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClaimGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinanceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IssuesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelFooter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelHeader As Panel
    Friend WithEvents BtnBeginClosing As Button
    Friend WithEvents BtnCancelClosing As Button
    Friend WithEvents BtnAdjustGeneral As Button
    Friend WithEvents BtnReviewFinance As Button
    Friend WithEvents BtnFinalClose As Button
    Friend WithEvents BtnOpenNext As Button
    Friend WithEvents BtnCycleHistory As Button
    Friend WithEvents PanelFooter As Panel
    Friend WithEvents LblShop As Label
    Friend WithEvents LblPhase As Label
    Friend WithEvents LblChecked As Label
    Friend WithEvents LblHint As Label
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents BtnClose As Button
    Friend WithEvents PreviewTabs As TabControl
    Friend WithEvents SummaryTab As TabPage
    Friend WithEvents SummaryGrid As DataGridView
    Friend WithEvents SummaryCategory As DataGridViewTextBoxColumn
    Friend WithEvents SummaryItems As DataGridViewTextBoxColumn
    Friend WithEvents SummaryUnit As DataGridViewTextBoxColumn
    Friend WithEvents SummaryResult As DataGridViewTextBoxColumn
    Friend WithEvents SummaryNote As DataGridViewTextBoxColumn
    Friend WithEvents StockTab As TabPage
    Friend WithEvents StockGrid As DataGridView
    Friend WithEvents StockProductID As DataGridViewTextBoxColumn
    Friend WithEvents StockProductName As DataGridViewTextBoxColumn
    Friend WithEvents StockStockType As DataGridViewTextBoxColumn
    Friend WithEvents StockLedgerBalance As DataGridViewTextBoxColumn
    Friend WithEvents StockReadySerials As DataGridViewTextBoxColumn
    Friend WithEvents StockNonSoldSerialRecords As DataGridViewTextBoxColumn
    Friend WithEvents StockCachedBalance As DataGridViewTextBoxColumn
    Friend WithEvents StockCacheDifference As DataGridViewTextBoxColumn
    Friend WithEvents SerialTab As TabPage
    Friend WithEvents SerialGrid As DataGridView
    Friend WithEvents SerialSerialNo As DataGridViewTextBoxColumn
    Friend WithEvents SerialProductID As DataGridViewTextBoxColumn
    Friend WithEvents SerialProductName As DataGridViewTextBoxColumn
    Friend WithEvents SerialStockStatus As DataGridViewTextBoxColumn
    Friend WithEvents SerialLedgerBalance As DataGridViewTextBoxColumn
    Friend WithEvents TransferTab As TabPage
    Friend WithEvents TransferGrid As DataGridView
    Friend WithEvents TransferTransferBill As DataGridViewTextBoxColumn
    Friend WithEvents TransferDocumentDate As DataGridViewTextBoxColumn
    Friend WithEvents TransferSourceShop As DataGridViewTextBoxColumn
    Friend WithEvents TransferDestinationShop As DataGridViewTextBoxColumn
    Friend WithEvents TransferDirection As DataGridViewTextBoxColumn
    Friend WithEvents TransferQuantity As DataGridViewTextBoxColumn
    Friend WithEvents TransferStatus As DataGridViewTextBoxColumn
    Friend WithEvents ClaimTab As TabPage
    Friend WithEvents ClaimGrid As DataGridView
    Friend WithEvents ClaimClaimBill As DataGridViewTextBoxColumn
    Friend WithEvents ClaimClaimType As DataGridViewTextBoxColumn
    Friend WithEvents ClaimProductID As DataGridViewTextBoxColumn
    Friend WithEvents ClaimSerialNo As DataGridViewTextBoxColumn
    Friend WithEvents ClaimQuantity As DataGridViewTextBoxColumn
    Friend WithEvents ClaimStatus As DataGridViewTextBoxColumn
    Friend WithEvents ClaimCustodyShop As DataGridViewTextBoxColumn
    Friend WithEvents FinanceTab As TabPage
    Friend WithEvents FinanceGrid As DataGridView
    Friend WithEvents FinanceSaleDate As DataGridViewTextBoxColumn
    Friend WithEvents FinanceSaleBills As DataGridViewTextBoxColumn
    Friend WithEvents FinanceSalesTotal As DataGridViewTextBoxColumn
    Friend WithEvents FinanceTransferBills As DataGridViewTextBoxColumn
    Friend WithEvents FinanceDeclaredAmount As DataGridViewTextBoxColumn
    Friend WithEvents FinanceConfirmedAmount As DataGridViewTextBoxColumn
    Friend WithEvents FinancePendingTransfers As DataGridViewTextBoxColumn
    Friend WithEvents FinanceCloseReview As DataGridViewTextBoxColumn
    Friend WithEvents FinanceReviewStatus As DataGridViewTextBoxColumn
    Friend WithEvents UsersTab As TabPage
    Friend WithEvents UsersGrid As DataGridView
    Friend WithEvents UsersUsername As DataGridViewTextBoxColumn
    Friend WithEvents UsersDisplayName As DataGridViewTextBoxColumn
    Friend WithEvents UsersStatus As DataGridViewTextBoxColumn
    Friend WithEvents UsersLinkedCycleNo As DataGridViewTextBoxColumn
    Friend WithEvents IssuesTab As TabPage
    Friend WithEvents IssuesGrid As DataGridView
    Friend WithEvents IssuesCategory As DataGridViewTextBoxColumn
    Friend WithEvents IssuesReference As DataGridViewTextBoxColumn
    Friend WithEvents IssuesDetail As DataGridViewTextBoxColumn
    Friend WithEvents BtnCloseAll As Button
End Class
