<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_Serial_Check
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.SearchLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelSearch = New System.Windows.Forms.Label()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.LblResult = New System.Windows.Forms.Label()
        Me.MainSplit = New System.Windows.Forms.SplitContainer()
        Me.ResultGroup = New System.Windows.Forms.GroupBox()
        Me.SummaryGrid = New System.Windows.Forms.DataGridView()
        Me.SerialNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarrantyState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpiryDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemainingDays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LatestDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LatestBill = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.DetailsTabs = New System.Windows.Forms.TabControl()
        Me.MovementTab = New System.Windows.Forms.TabPage()
        Me.MovementGrid = New System.Windows.Forms.DataGridView()
        Me.EventDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventBill = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventFrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarrantyTab = New System.Windows.Forms.TabPage()
        Me.TxtWarranty = New System.Windows.Forms.RichTextBox()
        Me.ClaimTab = New System.Windows.Forms.TabPage()
        Me.ClaimGrid = New System.Windows.Forms.DataGridView()
        Me.ClaimDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimBill = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimKind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OldSerial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreparedSerial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewSerial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimSymptom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaimTransfer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblSelected = New System.Windows.Forms.Label()
        Me.ActionPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.BtnCopySerial = New System.Windows.Forms.Button()
        Me.BtnFollowSerial = New System.Windows.Forms.Button()
        Me.LblDetailHint = New System.Windows.Forms.Label()
        Me.SearchPanel.SuspendLayout()
        Me.SearchLayout.SuspendLayout()
        CType(Me.MainSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplit.Panel1.SuspendLayout()
        Me.MainSplit.Panel2.SuspendLayout()
        Me.MainSplit.SuspendLayout()
        Me.ResultGroup.SuspendLayout()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailPanel.SuspendLayout()
        Me.DetailsTabs.SuspendLayout()
        Me.MovementTab.SuspendLayout()
        CType(Me.MovementGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WarrantyTab.SuspendLayout()
        Me.ClaimTab.SuspendLayout()
        CType(Me.ClaimGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Title.ForeColor = System.Drawing.Color.White
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(10, 5, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(1360, 27)
        Me.Lbl_Title.TabIndex = 2
        Me.Lbl_Title.Text = "ติดตามสินค้า Serial · สต็อก / โอน / ขาย / ประกัน / เคลม"
        '
        'SearchPanel
        '
        Me.SearchPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.SearchPanel.Controls.Add(Me.SearchLayout)
        Me.SearchPanel.Controls.Add(Me.LblResult)
        Me.SearchPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchPanel.Location = New System.Drawing.Point(0, 27)
        Me.SearchPanel.Name = "SearchPanel"
        Me.SearchPanel.Size = New System.Drawing.Size(1360, 72)
        Me.SearchPanel.TabIndex = 1
        '
        'SearchLayout
        '
        Me.SearchLayout.ColumnCount = 3
        Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.SearchLayout.Controls.Add(Me.LabelSearch, 0, 0)
        Me.SearchLayout.Controls.Add(Me.txt_Search, 1, 0)
        Me.SearchLayout.Controls.Add(Me.Btn_Search, 2, 0)
        Me.SearchLayout.Location = New System.Drawing.Point(6, 4)
        Me.SearchLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.SearchLayout.Name = "SearchLayout"
        Me.SearchLayout.RowCount = 1
        Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SearchLayout.Size = New System.Drawing.Size(710, 34)
        Me.SearchLayout.TabIndex = 0
        '
        'LabelSearch
        '
        Me.LabelSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.LabelSearch.Location = New System.Drawing.Point(0, 0)
        Me.LabelSearch.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.LabelSearch.Name = "LabelSearch"
        Me.LabelSearch.Size = New System.Drawing.Size(147, 34)
        Me.LabelSearch.TabIndex = 0
        Me.LabelSearch.Text = "ค้นหา / สแกน Serial"
        Me.LabelSearch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Search
        '
        Me.txt_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Search.BackColor = System.Drawing.SystemColors.Info
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.txt_Search.Location = New System.Drawing.Point(155, 4)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.txt_Search.MaxLength = 50
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(435, 26)
        Me.txt_Search.TabIndex = 0
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Search.FlatAppearance.BorderSize = 0
        Me.Btn_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(600, 0)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(110, 34)
        Me.Btn_Search.TabIndex = 1
        Me.Btn_Search.Text = "ค้นหา"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'LblResult
        '
        Me.LblResult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.LblResult.Location = New System.Drawing.Point(6, 41)
        Me.LblResult.Name = "LblResult"
        Me.LblResult.Size = New System.Drawing.Size(1321, 26)
        Me.LblResult.TabIndex = 2
        '
        'MainSplit
        '
        Me.MainSplit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplit.Location = New System.Drawing.Point(0, 99)
        Me.MainSplit.Name = "MainSplit"
        Me.MainSplit.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'MainSplit.Panel1
        '
        Me.MainSplit.Panel1.Controls.Add(Me.ResultGroup)
        Me.MainSplit.Panel1MinSize = 140
        '
        'MainSplit.Panel2
        '
        Me.MainSplit.Panel2.Controls.Add(Me.DetailPanel)
        Me.MainSplit.Panel2MinSize = 230
        Me.MainSplit.Size = New System.Drawing.Size(1360, 592)
        Me.MainSplit.SplitterDistance = 148
        Me.MainSplit.SplitterWidth = 6
        Me.MainSplit.TabIndex = 0
        '
        'ResultGroup
        '
        Me.ResultGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ResultGroup.Controls.Add(Me.SummaryGrid)
        Me.ResultGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.ResultGroup.Location = New System.Drawing.Point(0, 0)
        Me.ResultGroup.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ResultGroup.Name = "ResultGroup"
        Me.ResultGroup.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ResultGroup.Size = New System.Drawing.Size(1360, 148)
        Me.ResultGroup.TabIndex = 0
        Me.ResultGroup.TabStop = False
        Me.ResultGroup.Text = "รายการ Serial · หนึ่งแถวต่อหนึ่งชิ้น · เลือกแถวเพื่อดูรายละเอียด"
        '
        'SummaryGrid
        '
        Me.SummaryGrid.AllowUserToAddRows = False
        Me.SummaryGrid.AllowUserToDeleteRows = False
        Me.SummaryGrid.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.SummaryGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SummaryGrid.BackgroundColor = System.Drawing.Color.White
        Me.SummaryGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(121, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(121, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        Me.SummaryGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SummaryGrid.ColumnHeadersHeight = 30
        Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialNumber, Me.ProductCode, Me.ProductTitle, Me.CurrentState, Me.CurrentLocation, Me.WarrantyState, Me.ExpiryDate, Me.RemainingDays, Me.LatestDate, Me.LatestBill})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(121, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SummaryGrid.DefaultCellStyle = DataGridViewCellStyle3
        Me.SummaryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SummaryGrid.EnableHeadersVisualStyles = False
        Me.SummaryGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.SummaryGrid.Location = New System.Drawing.Point(3, 19)
        Me.SummaryGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SummaryGrid.MultiSelect = False
        Me.SummaryGrid.Name = "SummaryGrid"
        Me.SummaryGrid.ReadOnly = True
        Me.SummaryGrid.RowHeadersVisible = False
        Me.SummaryGrid.RowTemplate.Height = 27
        Me.SummaryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SummaryGrid.Size = New System.Drawing.Size(1354, 127)
        Me.SummaryGrid.TabIndex = 0
        '
        'SerialNumber
        '
        Me.SerialNumber.HeaderText = "Serial"
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.ReadOnly = True
        Me.SerialNumber.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SerialNumber.Width = 130
        '
        'ProductCode
        '
        Me.ProductCode.HeaderText = "รหัสสินค้า"
        Me.ProductCode.Name = "ProductCode"
        Me.ProductCode.ReadOnly = True
        Me.ProductCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductTitle
        '
        Me.ProductTitle.HeaderText = "ชื่อสินค้า"
        Me.ProductTitle.Name = "ProductTitle"
        Me.ProductTitle.ReadOnly = True
        Me.ProductTitle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ProductTitle.Width = 180
        '
        'CurrentState
        '
        Me.CurrentState.HeaderText = "สถานะปัจจุบัน"
        Me.CurrentState.Name = "CurrentState"
        Me.CurrentState.ReadOnly = True
        Me.CurrentState.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CurrentState.Width = 190
        '
        'CurrentLocation
        '
        Me.CurrentLocation.HeaderText = "สาขา / ต้นทาง → ปลายทาง"
        Me.CurrentLocation.Name = "CurrentLocation"
        Me.CurrentLocation.ReadOnly = True
        Me.CurrentLocation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CurrentLocation.Width = 240
        '
        'WarrantyState
        '
        Me.WarrantyState.HeaderText = "สถานะประกัน"
        Me.WarrantyState.Name = "WarrantyState"
        Me.WarrantyState.ReadOnly = True
        Me.WarrantyState.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WarrantyState.Width = 145
        '
        'ExpiryDate
        '
        Me.ExpiryDate.HeaderText = "วันหมดประกัน"
        Me.ExpiryDate.Name = "ExpiryDate"
        Me.ExpiryDate.ReadOnly = True
        Me.ExpiryDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ExpiryDate.Width = 110
        '
        'RemainingDays
        '
        Me.RemainingDays.HeaderText = "เหลือวัน"
        Me.RemainingDays.Name = "RemainingDays"
        Me.RemainingDays.ReadOnly = True
        Me.RemainingDays.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RemainingDays.Width = 80
        '
        'LatestDate
        '
        Me.LatestDate.HeaderText = "วันที่ล่าสุด"
        Me.LatestDate.Name = "LatestDate"
        Me.LatestDate.ReadOnly = True
        Me.LatestDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LatestDate.Width = 130
        '
        'LatestBill
        '
        Me.LatestBill.HeaderText = "เอกสารล่าสุด"
        Me.LatestBill.Name = "LatestBill"
        Me.LatestBill.ReadOnly = True
        Me.LatestBill.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LatestBill.Width = 150
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DetailPanel.Controls.Add(Me.DetailsTabs)
        Me.DetailPanel.Controls.Add(Me.LblSelected)
        Me.DetailPanel.Controls.Add(Me.ActionPanel)
        Me.DetailPanel.Controls.Add(Me.LblDetailHint)
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailPanel.Location = New System.Drawing.Point(0, 0)
        Me.DetailPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(1360, 438)
        Me.DetailPanel.TabIndex = 0
        '
        'DetailsTabs
        '
        Me.DetailsTabs.Controls.Add(Me.MovementTab)
        Me.DetailsTabs.Controls.Add(Me.WarrantyTab)
        Me.DetailsTabs.Controls.Add(Me.ClaimTab)
        Me.DetailsTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsTabs.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsTabs.Location = New System.Drawing.Point(0, 22)
        Me.DetailsTabs.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DetailsTabs.Name = "DetailsTabs"
        Me.DetailsTabs.SelectedIndex = 0
        Me.DetailsTabs.Size = New System.Drawing.Size(1360, 371)
        Me.DetailsTabs.TabIndex = 0
        '
        'MovementTab
        '
        Me.MovementTab.Controls.Add(Me.MovementGrid)
        Me.MovementTab.Location = New System.Drawing.Point(4, 27)
        Me.MovementTab.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MovementTab.Name = "MovementTab"
        Me.MovementTab.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.MovementTab.Size = New System.Drawing.Size(1352, 340)
        Me.MovementTab.TabIndex = 0
        Me.MovementTab.Text = "การเคลื่อนไหว"
        Me.MovementTab.UseVisualStyleBackColor = True
        '
        'MovementGrid
        '
        Me.MovementGrid.AllowUserToAddRows = False
        Me.MovementGrid.AllowUserToDeleteRows = False
        Me.MovementGrid.AllowUserToOrderColumns = True
        Me.MovementGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.MovementGrid.BackgroundColor = System.Drawing.Color.White
        Me.MovementGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(116, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(116, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.MovementGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.MovementGrid.ColumnHeadersHeight = 30
        Me.MovementGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.MovementGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EventDate, Me.EventName, Me.EventBill, Me.EventFrom, Me.EventTo, Me.EventNote})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MovementGrid.DefaultCellStyle = DataGridViewCellStyle5
        Me.MovementGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MovementGrid.EnableHeadersVisualStyles = False
        Me.MovementGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.MovementGrid.Location = New System.Drawing.Point(3, 3)
        Me.MovementGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MovementGrid.MultiSelect = False
        Me.MovementGrid.Name = "MovementGrid"
        Me.MovementGrid.ReadOnly = True
        Me.MovementGrid.RowHeadersVisible = False
        Me.MovementGrid.RowTemplate.Height = 27
        Me.MovementGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MovementGrid.Size = New System.Drawing.Size(1346, 334)
        Me.MovementGrid.TabIndex = 0
        '
        'EventDate
        '
        Me.EventDate.HeaderText = "วันเอกสาร / เหตุการณ์"
        Me.EventDate.Name = "EventDate"
        Me.EventDate.ReadOnly = True
        Me.EventDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EventDate.Width = 145
        '
        'EventName
        '
        Me.EventName.HeaderText = "รายการ"
        Me.EventName.Name = "EventName"
        Me.EventName.ReadOnly = True
        Me.EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EventName.Width = 180
        '
        'EventBill
        '
        Me.EventBill.HeaderText = "เลขเอกสาร"
        Me.EventBill.Name = "EventBill"
        Me.EventBill.ReadOnly = True
        Me.EventBill.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EventBill.Width = 180
        '
        'EventFrom
        '
        Me.EventFrom.HeaderText = "ต้นทาง / สาขาที่ทำรายการ"
        Me.EventFrom.Name = "EventFrom"
        Me.EventFrom.ReadOnly = True
        Me.EventFrom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EventFrom.Width = 235
        '
        'EventTo
        '
        Me.EventTo.HeaderText = "ปลายทาง / ผู้รับ"
        Me.EventTo.Name = "EventTo"
        Me.EventTo.ReadOnly = True
        Me.EventTo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EventTo.Width = 235
        '
        'EventNote
        '
        Me.EventNote.HeaderText = "หมายเหตุ / อาการ"
        Me.EventNote.Name = "EventNote"
        Me.EventNote.ReadOnly = True
        Me.EventNote.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EventNote.Width = 360
        '
        'WarrantyTab
        '
        Me.WarrantyTab.Controls.Add(Me.TxtWarranty)
        Me.WarrantyTab.Location = New System.Drawing.Point(4, 27)
        Me.WarrantyTab.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.WarrantyTab.Name = "WarrantyTab"
        Me.WarrantyTab.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.WarrantyTab.Size = New System.Drawing.Size(1158, 258)
        Me.WarrantyTab.TabIndex = 1
        Me.WarrantyTab.Text = "รับประกัน"
        Me.WarrantyTab.UseVisualStyleBackColor = True
        '
        'TxtWarranty
        '
        Me.TxtWarranty.BackColor = System.Drawing.Color.White
        Me.TxtWarranty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtWarranty.DetectUrls = False
        Me.TxtWarranty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtWarranty.Location = New System.Drawing.Point(3, 3)
        Me.TxtWarranty.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtWarranty.Name = "TxtWarranty"
        Me.TxtWarranty.ReadOnly = True
        Me.TxtWarranty.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.TxtWarranty.Size = New System.Drawing.Size(1152, 252)
        Me.TxtWarranty.TabIndex = 0
        Me.TxtWarranty.Text = ""
        '
        'ClaimTab
        '
        Me.ClaimTab.Controls.Add(Me.ClaimGrid)
        Me.ClaimTab.Location = New System.Drawing.Point(4, 27)
        Me.ClaimTab.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ClaimTab.Name = "ClaimTab"
        Me.ClaimTab.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.ClaimTab.Size = New System.Drawing.Size(1158, 258)
        Me.ClaimTab.TabIndex = 2
        Me.ClaimTab.Text = "เคลม / ชิ้นทดแทน"
        Me.ClaimTab.UseVisualStyleBackColor = True
        '
        'ClaimGrid
        '
        Me.ClaimGrid.AllowUserToAddRows = False
        Me.ClaimGrid.AllowUserToDeleteRows = False
        Me.ClaimGrid.AllowUserToOrderColumns = True
        Me.ClaimGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ClaimGrid.BackgroundColor = System.Drawing.Color.White
        Me.ClaimGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(54, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(54, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.ClaimGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.ClaimGrid.ColumnHeadersHeight = 30
        Me.ClaimGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ClaimGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClaimDate, Me.ClaimBill, Me.ClaimKind, Me.ClaimStatus, Me.OldSerial, Me.PreparedSerial, Me.NewSerial, Me.ClaimSymptom, Me.ClaimTransfer})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClaimGrid.DefaultCellStyle = DataGridViewCellStyle7
        Me.ClaimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClaimGrid.EnableHeadersVisualStyles = False
        Me.ClaimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.ClaimGrid.Location = New System.Drawing.Point(3, 3)
        Me.ClaimGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ClaimGrid.MultiSelect = False
        Me.ClaimGrid.Name = "ClaimGrid"
        Me.ClaimGrid.ReadOnly = True
        Me.ClaimGrid.RowHeadersVisible = False
        Me.ClaimGrid.RowTemplate.Height = 27
        Me.ClaimGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClaimGrid.Size = New System.Drawing.Size(1152, 252)
        Me.ClaimGrid.TabIndex = 0
        '
        'ClaimDate
        '
        Me.ClaimDate.HeaderText = "วันที่เปิดเคลม"
        Me.ClaimDate.Name = "ClaimDate"
        Me.ClaimDate.ReadOnly = True
        Me.ClaimDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClaimDate.Width = 145
        '
        'ClaimBill
        '
        Me.ClaimBill.HeaderText = "ใบเคลม"
        Me.ClaimBill.Name = "ClaimBill"
        Me.ClaimBill.ReadOnly = True
        Me.ClaimBill.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClaimBill.Width = 160
        '
        'ClaimKind
        '
        Me.ClaimKind.HeaderText = "ประเภท"
        Me.ClaimKind.Name = "ClaimKind"
        Me.ClaimKind.ReadOnly = True
        Me.ClaimKind.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClaimKind.Width = 155
        '
        'ClaimStatus
        '
        Me.ClaimStatus.HeaderText = "สถานะ"
        Me.ClaimStatus.Name = "ClaimStatus"
        Me.ClaimStatus.ReadOnly = True
        Me.ClaimStatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClaimStatus.Width = 190
        '
        'OldSerial
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Maroon
        Me.OldSerial.DefaultCellStyle = DataGridViewCellStyle8
        Me.OldSerial.HeaderText = "Serial เดิม"
        Me.OldSerial.Name = "OldSerial"
        Me.OldSerial.ReadOnly = True
        Me.OldSerial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OldSerial.Width = 155
        '
        'PreparedSerial
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        Me.PreparedSerial.DefaultCellStyle = DataGridViewCellStyle9
        Me.PreparedSerial.HeaderText = "Serial เตรียมทดแทน"
        Me.PreparedSerial.Name = "PreparedSerial"
        Me.PreparedSerial.ReadOnly = True
        Me.PreparedSerial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PreparedSerial.Width = 155
        '
        'NewSerial
        '
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Blue
        Me.NewSerial.DefaultCellStyle = DataGridViewCellStyle10
        Me.NewSerial.HeaderText = "Serial ส่งมอบแล้ว"
        Me.NewSerial.Name = "NewSerial"
        Me.NewSerial.ReadOnly = True
        Me.NewSerial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NewSerial.Width = 155
        '
        'ClaimSymptom
        '
        Me.ClaimSymptom.HeaderText = "อาการ"
        Me.ClaimSymptom.Name = "ClaimSymptom"
        Me.ClaimSymptom.ReadOnly = True
        Me.ClaimSymptom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClaimSymptom.Width = 280
        '
        'ClaimTransfer
        '
        Me.ClaimTransfer.HeaderText = "ใบโอนทดแทน"
        Me.ClaimTransfer.Name = "ClaimTransfer"
        Me.ClaimTransfer.ReadOnly = True
        Me.ClaimTransfer.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClaimTransfer.Width = 160
        '
        'LblSelected
        '
        Me.LblSelected.AutoEllipsis = True
        Me.LblSelected.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblSelected.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblSelected.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LblSelected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LblSelected.Location = New System.Drawing.Point(0, 0)
        Me.LblSelected.Name = "LblSelected"
        Me.LblSelected.Padding = New System.Windows.Forms.Padding(6, 4, 0, 0)
        Me.LblSelected.Size = New System.Drawing.Size(1360, 22)
        Me.LblSelected.TabIndex = 1
        Me.LblSelected.Text = "เลือกรายการ Serial เพื่อดูรายละเอียด"
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ActionPanel.Controls.Add(Me.BtnCopySerial)
        Me.ActionPanel.Controls.Add(Me.BtnFollowSerial)
        Me.ActionPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionPanel.Location = New System.Drawing.Point(0, 393)
        Me.ActionPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ActionPanel.Name = "ActionPanel"
        Me.ActionPanel.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ActionPanel.Size = New System.Drawing.Size(1360, 28)
        Me.ActionPanel.TabIndex = 2
        Me.ActionPanel.WrapContents = False
        '
        'BtnCopySerial
        '
        Me.BtnCopySerial.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.BtnCopySerial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCopySerial.Enabled = False
        Me.BtnCopySerial.FlatAppearance.BorderSize = 0
        Me.BtnCopySerial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCopySerial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BtnCopySerial.Location = New System.Drawing.Point(6, 4)
        Me.BtnCopySerial.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnCopySerial.Name = "BtnCopySerial"
        Me.BtnCopySerial.Size = New System.Drawing.Size(111, 20)
        Me.BtnCopySerial.TabIndex = 0
        Me.BtnCopySerial.Text = "คัดลอก Serial"
        Me.BtnCopySerial.UseVisualStyleBackColor = False
        '
        'BtnFollowSerial
        '
        Me.BtnFollowSerial.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.BtnFollowSerial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnFollowSerial.Enabled = False
        Me.BtnFollowSerial.FlatAppearance.BorderSize = 0
        Me.BtnFollowSerial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFollowSerial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.BtnFollowSerial.Location = New System.Drawing.Point(123, 4)
        Me.BtnFollowSerial.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnFollowSerial.Name = "BtnFollowSerial"
        Me.BtnFollowSerial.Size = New System.Drawing.Size(147, 20)
        Me.BtnFollowSerial.TabIndex = 1
        Me.BtnFollowSerial.Text = "ดู Serial ที่เกี่ยวข้อง"
        Me.BtnFollowSerial.UseVisualStyleBackColor = False
        Me.BtnFollowSerial.Visible = False
        '
        'LblDetailHint
        '
        Me.LblDetailHint.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.LblDetailHint.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblDetailHint.ForeColor = System.Drawing.Color.DimGray
        Me.LblDetailHint.Location = New System.Drawing.Point(0, 421)
        Me.LblDetailHint.Name = "LblDetailHint"
        Me.LblDetailHint.Size = New System.Drawing.Size(1360, 17)
        Me.LblDetailHint.TabIndex = 3
        Me.LblDetailHint.Text = "ประวัติต่างสาขาและรอบร้านเก่าแสดงตามสิทธิ์ผู้ใช้"
        '
        'frm_Product_Serial_Check
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1360, 691)
        Me.Controls.Add(Me.MainSplit)
        Me.Controls.Add(Me.SearchPanel)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MinimumSize = New System.Drawing.Size(1040, 700)
        Me.Name = "frm_Product_Serial_Check"
        Me.Text = "ติดตาม Serial"
        Me.SearchPanel.ResumeLayout(False)
        Me.SearchLayout.ResumeLayout(False)
        Me.SearchLayout.PerformLayout()
        Me.MainSplit.Panel1.ResumeLayout(False)
        Me.MainSplit.Panel2.ResumeLayout(False)
        CType(Me.MainSplit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplit.ResumeLayout(False)
        Me.ResultGroup.ResumeLayout(False)
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailPanel.ResumeLayout(False)
        Me.DetailsTabs.ResumeLayout(False)
        Me.MovementTab.ResumeLayout(False)
        CType(Me.MovementGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WarrantyTab.ResumeLayout(False)
        Me.ClaimTab.ResumeLayout(False)
        CType(Me.ClaimGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents SearchPanel As Panel
    Friend WithEvents SearchLayout As TableLayoutPanel
    Friend WithEvents LabelSearch As Label
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents Btn_Search As Button
    Friend WithEvents LblResult As Label
    Friend WithEvents MainSplit As SplitContainer
    Friend WithEvents ResultGroup As GroupBox
    Friend WithEvents SummaryGrid As DataGridView
    Friend WithEvents DetailPanel As Panel
    Friend WithEvents LblSelected As Label
    Friend WithEvents DetailsTabs As TabControl
    Friend WithEvents MovementTab As TabPage
    Friend WithEvents WarrantyTab As TabPage
    Friend WithEvents ClaimTab As TabPage
    Friend WithEvents MovementGrid As DataGridView
    Friend WithEvents ClaimGrid As DataGridView
    Friend WithEvents TxtWarranty As RichTextBox
    Friend WithEvents ActionPanel As FlowLayoutPanel
    Friend WithEvents BtnCopySerial As Button
    Friend WithEvents BtnFollowSerial As Button
    Friend WithEvents LblDetailHint As Label
    Friend WithEvents SerialNumber As DataGridViewTextBoxColumn
    Friend WithEvents ProductCode As DataGridViewTextBoxColumn
    Friend WithEvents ProductTitle As DataGridViewTextBoxColumn
    Friend WithEvents CurrentState As DataGridViewTextBoxColumn
    Friend WithEvents CurrentLocation As DataGridViewTextBoxColumn
    Friend WithEvents WarrantyState As DataGridViewTextBoxColumn
    Friend WithEvents ExpiryDate As DataGridViewTextBoxColumn
    Friend WithEvents RemainingDays As DataGridViewTextBoxColumn
    Friend WithEvents LatestDate As DataGridViewTextBoxColumn
    Friend WithEvents LatestBill As DataGridViewTextBoxColumn
    Friend WithEvents EventDate As DataGridViewTextBoxColumn
    Friend WithEvents EventName As DataGridViewTextBoxColumn
    Friend WithEvents EventBill As DataGridViewTextBoxColumn
    Friend WithEvents EventFrom As DataGridViewTextBoxColumn
    Friend WithEvents EventTo As DataGridViewTextBoxColumn
    Friend WithEvents EventNote As DataGridViewTextBoxColumn
    Friend WithEvents ClaimDate As DataGridViewTextBoxColumn
    Friend WithEvents ClaimBill As DataGridViewTextBoxColumn
    Friend WithEvents ClaimKind As DataGridViewTextBoxColumn
    Friend WithEvents ClaimStatus As DataGridViewTextBoxColumn
    Friend WithEvents OldSerial As DataGridViewTextBoxColumn
    Friend WithEvents PreparedSerial As DataGridViewTextBoxColumn
    Friend WithEvents NewSerial As DataGridViewTextBoxColumn
    Friend WithEvents ClaimSymptom As DataGridViewTextBoxColumn
    Friend WithEvents ClaimTransfer As DataGridViewTextBoxColumn
End Class
