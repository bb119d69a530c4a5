<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Shop_Close_All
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
        Me.LblSummary = New System.Windows.Forms.Label()
        Me.PreviewTabs = New System.Windows.Forms.TabControl()
        Me.StockTab = New System.Windows.Forms.TabPage()
        Me.FinanceTab = New System.Windows.Forms.TabPage()
        Me.BlockTab = New System.Windows.Forms.TabPage()
        Me.StockGrid = New System.Windows.Forms.DataGridView()
        Me.FinanceGrid = New System.Windows.Forms.DataGridView()
        Me.BlockGrid = New System.Windows.Forms.DataGridView()
        Me.PanelConfirm = New System.Windows.Forms.Panel()
        Me.LblReason = New System.Windows.Forms.Label()
        Me.TxtReason = New System.Windows.Forms.TextBox()
        Me.ChkPhysical = New System.Windows.Forms.CheckBox()
        Me.LblConfirmation = New System.Windows.Forms.Label()
        Me.TxtConfirmation = New System.Windows.Forms.TextBox()
        Me.BtnConfirm = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.StockProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceBills = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceSales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceDeclared = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceConfirmed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinanceReview = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BlockCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BlockReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BlockDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuspendLayout()
        '
        'LblSummary
        '
        Me.LblSummary.Location = New System.Drawing.Point(16, 12)
        Me.LblSummary.Name = "LblSummary"
        Me.LblSummary.Size = New System.Drawing.Size(1068, 96)
        '
        'PreviewTabs
        '
        Me.PreviewTabs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PreviewTabs.Controls.Add(Me.StockTab)
        Me.PreviewTabs.Controls.Add(Me.FinanceTab)
        Me.PreviewTabs.Controls.Add(Me.BlockTab)
        Me.PreviewTabs.Location = New System.Drawing.Point(16, 112)
        Me.PreviewTabs.Name = "PreviewTabs"
        Me.PreviewTabs.Size = New System.Drawing.Size(1068, 380)
        '
        'StockTab
        '
        Me.StockTab.Controls.Add(Me.StockGrid)
        Me.StockTab.Text = "สินค้าทั่วไปที่จะปรับยอด"
        '
        'FinanceTab
        '
        Me.FinanceTab.Controls.Add(Me.FinanceGrid)
        Me.FinanceTab.Text = "วันขาย / ยอดเงิน"
        '
        'BlockTab
        '
        Me.BlockTab.Controls.Add(Me.BlockGrid)
        Me.BlockTab.Text = "รายการที่ยังปิดไม่ได้"
        '
        'StockGrid
        '
        Me.StockGrid.AllowUserToAddRows = False
        Me.StockGrid.AllowUserToDeleteRows = False
        Me.StockGrid.AllowUserToOrderColumns = True
        Me.StockGrid.AutoGenerateColumns = False
        Me.StockGrid.BackgroundColor = System.Drawing.Color.White
        Me.StockGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockProduct, Me.StockName, Me.StockQty})
        Me.StockGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StockGrid.Name = "StockGrid"
        Me.StockGrid.ReadOnly = True
        Me.StockGrid.RowHeadersVisible = False
        Me.StockGrid.RowTemplate.Height = 27
        Me.StockGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'FinanceGrid
        '
        Me.FinanceGrid.AllowUserToAddRows = False
        Me.FinanceGrid.AllowUserToDeleteRows = False
        Me.FinanceGrid.AllowUserToOrderColumns = True
        Me.FinanceGrid.AutoGenerateColumns = False
        Me.FinanceGrid.BackgroundColor = System.Drawing.Color.White
        Me.FinanceGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FinanceDate, Me.FinanceBills, Me.FinanceSales, Me.FinanceDeclared, Me.FinanceConfirmed, Me.FinanceReview})
        Me.FinanceGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinanceGrid.Name = "FinanceGrid"
        Me.FinanceGrid.ReadOnly = True
        Me.FinanceGrid.RowHeadersVisible = False
        Me.FinanceGrid.RowTemplate.Height = 27
        Me.FinanceGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'BlockGrid
        '
        Me.BlockGrid.AllowUserToAddRows = False
        Me.BlockGrid.AllowUserToDeleteRows = False
        Me.BlockGrid.AllowUserToOrderColumns = True
        Me.BlockGrid.AutoGenerateColumns = False
        Me.BlockGrid.BackgroundColor = System.Drawing.Color.White
        Me.BlockGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BlockCategory, Me.BlockReference, Me.BlockDetail})
        Me.BlockGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlockGrid.Name = "BlockGrid"
        Me.BlockGrid.ReadOnly = True
        Me.BlockGrid.RowHeadersVisible = False
        Me.BlockGrid.RowTemplate.Height = 27
        Me.BlockGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'PanelConfirm
        '
        Me.PanelConfirm.Controls.Add(Me.LblReason)
        Me.PanelConfirm.Controls.Add(Me.TxtReason)
        Me.PanelConfirm.Controls.Add(Me.ChkPhysical)
        Me.PanelConfirm.Controls.Add(Me.LblConfirmation)
        Me.PanelConfirm.Controls.Add(Me.TxtConfirmation)
        Me.PanelConfirm.Controls.Add(Me.BtnConfirm)
        Me.PanelConfirm.Controls.Add(Me.BtnCancel)
        Me.PanelConfirm.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelConfirm.Location = New System.Drawing.Point(0, 510)
        Me.PanelConfirm.Name = "PanelConfirm"
        Me.PanelConfirm.Size = New System.Drawing.Size(1100, 230)
        '
        'LblReason
        '
        Me.LblReason.Location = New System.Drawing.Point(16, 8)
        Me.LblReason.Name = "LblReason"
        Me.LblReason.Size = New System.Drawing.Size(1068, 24)
        Me.LblReason.Text = "เหตุผล / ข้อตกลงในการสะสาง (อย่างน้อย 5 ตัวอักษร)"
        '
        'TxtReason
        '
        Me.TxtReason.Location = New System.Drawing.Point(16, 36)
        Me.TxtReason.MaxLength = 500
        Me.TxtReason.Multiline = True
        Me.TxtReason.Name = "TxtReason"
        Me.TxtReason.Size = New System.Drawing.Size(1068, 60)
        '
        'ChkPhysical
        '
        Me.ChkPhysical.Location = New System.Drawing.Point(16, 104)
        Me.ChkPhysical.Name = "ChkPhysical"
        Me.ChkPhysical.Size = New System.Drawing.Size(1068, 30)
        Me.ChkPhysical.Text = "ตรวจนับและตกลงจัดการสินค้าจริง รวมทั้งตรวจยอดเงินจริงครบตามรายการแล้ว"
        '
        'LblConfirmation
        '
        Me.LblConfirmation.Location = New System.Drawing.Point(16, 145)
        Me.LblConfirmation.Name = "LblConfirmation"
        Me.LblConfirmation.Size = New System.Drawing.Size(355, 26)
        Me.LblConfirmation.Text = "พิมพ์รหัสร้านเพื่อยืนยัน"
        '
        'TxtConfirmation
        '
        Me.TxtConfirmation.Location = New System.Drawing.Point(380, 141)
        Me.TxtConfirmation.MaxLength = 50
        Me.TxtConfirmation.Name = "TxtConfirmation"
        Me.TxtConfirmation.Size = New System.Drawing.Size(220, 30)
        '
        'BtnConfirm
        '
        Me.BtnConfirm.BackColor = System.Drawing.Color.Firebrick
        Me.BtnConfirm.Enabled = False
        Me.BtnConfirm.ForeColor = System.Drawing.Color.White
        Me.BtnConfirm.Location = New System.Drawing.Point(770, 183)
        Me.BtnConfirm.Name = "BtnConfirm"
        Me.BtnConfirm.Size = New System.Drawing.Size(150, 36)
        Me.BtnConfirm.Text = "ยืนยันและปิดร้าน"
        Me.BtnConfirm.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(934, 183)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(150, 36)
        Me.BtnCancel.Text = "กลับ"
        '
        'StockProduct
        '
        Me.StockProduct.DataPropertyName = "Product_ID"
        Me.StockProduct.HeaderText = "รหัสสินค้า"
        Me.StockProduct.Name = "StockProduct"
        Me.StockProduct.Width = 155
        '
        'StockName
        '
        Me.StockName.DataPropertyName = "Product_Name"
        Me.StockName.HeaderText = "ชื่อสินค้า"
        Me.StockName.Name = "StockName"
        Me.StockName.Width = 650
        '
        'StockQty
        '
        Me.StockQty.DataPropertyName = "Quantity"
        Me.StockQty.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockQty.DefaultCellStyle.Format = "N2"
        Me.StockQty.HeaderText = "จำนวนปรับเป็นศูนย์"
        Me.StockQty.Name = "StockQty"
        Me.StockQty.Width = 170
        '
        'FinanceDate
        '
        Me.FinanceDate.DataPropertyName = "Sale_Date"
        Me.FinanceDate.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.FinanceDate.HeaderText = "วันขาย"
        Me.FinanceDate.Name = "FinanceDate"
        Me.FinanceDate.Width = 150
        '
        'FinanceBills
        '
        Me.FinanceBills.DataPropertyName = "Sale_Bills"
        Me.FinanceBills.HeaderText = "ใบขาย"
        Me.FinanceBills.Name = "FinanceBills"
        Me.FinanceBills.Width = 100
        '
        'FinanceSales
        '
        Me.FinanceSales.DataPropertyName = "Sales_Total"
        Me.FinanceSales.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceSales.DefaultCellStyle.Format = "N2"
        Me.FinanceSales.HeaderText = "ยอดขาย"
        Me.FinanceSales.Name = "FinanceSales"
        Me.FinanceSales.Width = 170
        '
        'FinanceDeclared
        '
        Me.FinanceDeclared.DataPropertyName = "Declared_Amount"
        Me.FinanceDeclared.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceDeclared.DefaultCellStyle.Format = "N2"
        Me.FinanceDeclared.HeaderText = "แจ้งโอน"
        Me.FinanceDeclared.Name = "FinanceDeclared"
        Me.FinanceDeclared.Width = 170
        '
        'FinanceConfirmed
        '
        Me.FinanceConfirmed.DataPropertyName = "Confirmed_Amount"
        Me.FinanceConfirmed.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FinanceConfirmed.DefaultCellStyle.Format = "N2"
        Me.FinanceConfirmed.HeaderText = "รับโอนแล้ว"
        Me.FinanceConfirmed.Name = "FinanceConfirmed"
        Me.FinanceConfirmed.Width = 170
        '
        'FinanceReview
        '
        Me.FinanceReview.DataPropertyName = "Needs_Review"
        Me.FinanceReview.HeaderText = "ต้องยืนยันสะสาง"
        Me.FinanceReview.Name = "FinanceReview"
        Me.FinanceReview.Width = 175
        '
        'BlockCategory
        '
        Me.BlockCategory.DataPropertyName = "Category"
        Me.BlockCategory.HeaderText = "ประเภท"
        Me.BlockCategory.Name = "BlockCategory"
        Me.BlockCategory.Width = 200
        '
        'BlockReference
        '
        Me.BlockReference.DataPropertyName = "Reference"
        Me.BlockReference.HeaderText = "เลขอ้างอิง"
        Me.BlockReference.Name = "BlockReference"
        Me.BlockReference.Width = 230
        '
        'BlockDetail
        '
        Me.BlockDetail.DataPropertyName = "Detail"
        Me.BlockDetail.HeaderText = "รายการที่ต้องสะสาง"
        Me.BlockDetail.Name = "BlockDetail"
        Me.BlockDetail.Width = 620
        '
        'frm_Shop_Close_All
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(1100, 740)
        Me.Controls.Add(Me.LblSummary)
        Me.Controls.Add(Me.PreviewTabs)
        Me.Controls.Add(Me.PanelConfirm)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1120, 780)
        Me.Name = "frm_Shop_Close_All"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ตรวจรายการ · สะสางและปิดร้านครั้งเดียว"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblSummary As Label
    Friend WithEvents PreviewTabs As TabControl
    Friend WithEvents StockTab As TabPage
    Friend WithEvents FinanceTab As TabPage
    Friend WithEvents BlockTab As TabPage
    Friend WithEvents StockGrid As DataGridView
    Friend WithEvents FinanceGrid As DataGridView
    Friend WithEvents BlockGrid As DataGridView
    Friend WithEvents PanelConfirm As Panel
    Friend WithEvents LblReason As Label
    Friend WithEvents TxtReason As TextBox
    Friend WithEvents ChkPhysical As CheckBox
    Friend WithEvents LblConfirmation As Label
    Friend WithEvents TxtConfirmation As TextBox
    Friend WithEvents BtnConfirm As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents StockProduct As DataGridViewTextBoxColumn
    Friend WithEvents StockName As DataGridViewTextBoxColumn
    Friend WithEvents StockQty As DataGridViewTextBoxColumn
    Friend WithEvents FinanceDate As DataGridViewTextBoxColumn
    Friend WithEvents FinanceBills As DataGridViewTextBoxColumn
    Friend WithEvents FinanceSales As DataGridViewTextBoxColumn
    Friend WithEvents FinanceDeclared As DataGridViewTextBoxColumn
    Friend WithEvents FinanceConfirmed As DataGridViewTextBoxColumn
    Friend WithEvents FinanceReview As DataGridViewCheckBoxColumn
    Friend WithEvents BlockCategory As DataGridViewTextBoxColumn
    Friend WithEvents BlockReference As DataGridViewTextBoxColumn
    Friend WithEvents BlockDetail As DataGridViewTextBoxColumn
End Class
