<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Shop_Cycle_History
    Inherits System.Windows.Forms.Form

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
        Me.LblHeader = New System.Windows.Forms.Label()
        Me.LblCycle = New System.Windows.Forms.Label()
        Me.ComboCycle = New System.Windows.Forms.ComboBox()
        Me.LblKind = New System.Windows.Forms.Label()
        Me.ComboKind = New System.Windows.Forms.ComboBox()
        Me.TxtSearch = New System.Windows.Forms.TextBox()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.HistoryGrid = New System.Windows.Forms.DataGridView()
        Me.LblHint = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.DocumentDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CycleNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShopName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(1226, 680)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        '
        'LblHeader
        '
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Location = New System.Drawing.Point(16, 12)
        Me.LblHeader.Size = New System.Drawing.Size(1100, 36)
        Me.Controls.Add(Me.LblHeader)
        '
        'LblCycle
        '
        Me.LblCycle.Name = "LblCycle"
        Me.LblCycle.Location = New System.Drawing.Point(16, 56)
        Me.LblCycle.Size = New System.Drawing.Size(86, 24)
        Me.LblCycle.Text = "รอบร้าน"
        Me.Controls.Add(Me.LblCycle)
        '
        'ComboCycle
        '
        Me.ComboCycle.Name = "ComboCycle"
        Me.ComboCycle.Location = New System.Drawing.Point(100, 52)
        Me.ComboCycle.Size = New System.Drawing.Size(430, 30)
        Me.Controls.Add(Me.ComboCycle)
        '
        'LblKind
        '
        Me.LblKind.Name = "LblKind"
        Me.LblKind.Location = New System.Drawing.Point(545, 56)
        Me.LblKind.Size = New System.Drawing.Size(80, 24)
        Me.LblKind.Text = "เอกสาร"
        Me.Controls.Add(Me.LblKind)
        '
        'ComboKind
        '
        Me.ComboKind.Name = "ComboKind"
        Me.ComboKind.Location = New System.Drawing.Point(625, 52)
        Me.ComboKind.Size = New System.Drawing.Size(235, 30)
        Me.Controls.Add(Me.ComboKind)
        '
        'TxtSearch
        '
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Location = New System.Drawing.Point(876, 52)
        Me.TxtSearch.Size = New System.Drawing.Size(230, 30)
        Me.Controls.Add(Me.TxtSearch)
        '
        'BtnSearch
        '
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Location = New System.Drawing.Point(1118, 50)
        Me.BtnSearch.Size = New System.Drawing.Size(92, 34)
        Me.BtnSearch.Text = "ค้นหา"
        Me.Controls.Add(Me.BtnSearch)
        '
        'HistoryGrid
        '
        Me.HistoryGrid.Name = "HistoryGrid"
        Me.HistoryGrid.Location = New System.Drawing.Point(16, 98)
        Me.HistoryGrid.Size = New System.Drawing.Size(1194, 510)
        Me.Controls.Add(Me.HistoryGrid)
        '
        'LblHint
        '
        Me.LblHint.Name = "LblHint"
        Me.LblHint.Location = New System.Drawing.Point(16, 622)
        Me.LblHint.Size = New System.Drawing.Size(870, 42)
        Me.LblHint.Text = "แสดงล่าสุด 500 รายการ ใช้ช่องค้นหาเลขเอกสารเพื่อเจาะจง · ประวัติรอบเดิมเปิดดูและพิมพ์ได้"
        Me.Controls.Add(Me.LblHint)
        '
        'BtnPrint
        '
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Location = New System.Drawing.Point(900, 624)
        Me.BtnPrint.Size = New System.Drawing.Size(180, 36)
        Me.BtnPrint.Text = "พิมพ์เอกสารที่เลือก"
        Me.Controls.Add(Me.BtnPrint)
        '
        'BtnClose
        '
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Location = New System.Drawing.Point(1094, 624)
        Me.BtnClose.Size = New System.Drawing.Size(116, 36)
        Me.BtnClose.Text = "ปิดหน้าต่าง"
        Me.Controls.Add(Me.BtnClose)
        '
        'HistoryGrid style
        '
        Me.ComboCycle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HistoryGrid.ReadOnly = True
        Me.HistoryGrid.BackgroundColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.RowTemplate.Height = 26
        Me.HistoryGrid.AllowUserToAddRows = False
        Me.HistoryGrid.AllowUserToDeleteRows = False
        Me.HistoryGrid.AllowUserToOrderColumns = True
        Me.HistoryGrid.AutoGenerateColumns = False
        Me.HistoryGrid.MultiSelect = False
        Me.HistoryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistoryGrid.RowHeadersVisible = False
        Me.HistoryGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.HistoryGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LblHint.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BtnClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        'frm_Shop_Cycle_History form
        '
        Me.MinimumSize = New System.Drawing.Size(1242, 719)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ShowInTaskbar = False
        Me.MinimizeBox = False
        Me.Text = "ประวัติรอบร้าน · สำนักงานใหญ่"
        '
        'History grid columns
        '
        Me.DocumentDate.Name = "DocumentDate"
        Me.DocumentDate.DataPropertyName = "Document_Date"
        Me.DocumentDate.HeaderText = "วันที่"
        Me.DocumentDate.FillWeight = 100.0!
        Me.HistoryGrid.Columns.Add(Me.DocumentDate)
        Me.DocumentCode.Name = "DocumentCode"
        Me.DocumentCode.DataPropertyName = "Document_Code"
        Me.DocumentCode.HeaderText = "เลขเอกสาร / อ้างอิง"
        Me.DocumentCode.FillWeight = 190.0!
        Me.HistoryGrid.Columns.Add(Me.DocumentCode)
        Me.CycleNo.Name = "CycleNo"
        Me.CycleNo.DataPropertyName = "Cycle_No"
        Me.CycleNo.HeaderText = "รอบ"
        Me.CycleNo.FillWeight = 60.0!
        Me.HistoryGrid.Columns.Add(Me.CycleNo)
        Me.ShopName.Name = "ShopName"
        Me.ShopName.DataPropertyName = "Shop_Name"
        Me.ShopName.HeaderText = "ชื่อร้าน ณ รอบเอกสาร"
        Me.ShopName.FillWeight = 260.0!
        Me.HistoryGrid.Columns.Add(Me.ShopName)
        Me.Quantity.Name = "Quantity"
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.HeaderText = "จำนวน"
        Me.Quantity.FillWeight = 90.0!
        Me.HistoryGrid.Columns.Add(Me.Quantity)
        Me.Amount.Name = "Amount"
        Me.Amount.DataPropertyName = "Amount"
        Me.Amount.HeaderText = "ยอดเงิน"
        Me.Amount.FillWeight = 115.0!
        Me.HistoryGrid.Columns.Add(Me.Amount)
        Me.Status.Name = "Status"
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "สถานะ"
        Me.Status.FillWeight = 145.0!
        Me.HistoryGrid.Columns.Add(Me.Status)
        Me.Remark.Name = "Remark"
        Me.Remark.DataPropertyName = "Remark"
        Me.Remark.HeaderText = "หมายเหตุ"
        Me.Remark.FillWeight = 200.0!
        Me.HistoryGrid.Columns.Add(Me.Remark)
        Me.DocumentDate.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.Quantity.DefaultCellStyle.Format = "N2"
        Me.Amount.DefaultCellStyle.Format = "N2"
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DocumentDate As DataGridViewTextBoxColumn
    Friend WithEvents DocumentCode As DataGridViewTextBoxColumn
    Friend WithEvents CycleNo As DataGridViewTextBoxColumn
    Friend WithEvents ShopName As DataGridViewTextBoxColumn
    Friend WithEvents Quantity As DataGridViewTextBoxColumn
    Friend WithEvents Amount As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents Remark As DataGridViewTextBoxColumn
    Friend WithEvents LblHeader As Label
    Friend WithEvents LblCycle As Label
    Friend WithEvents ComboCycle As ComboBox
    Friend WithEvents LblKind As Label
    Friend WithEvents ComboKind As ComboBox
    Friend WithEvents TxtSearch As TextBox
    Friend WithEvents BtnSearch As Button
    Friend WithEvents HistoryGrid As DataGridView
    Friend WithEvents LblHint As Label
    Friend WithEvents BtnPrint As Button
    Friend WithEvents BtnClose As Button
End Class
