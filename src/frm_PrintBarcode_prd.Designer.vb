<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_PrintBarcode_prd
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.panelLeft = New System.Windows.Forms.Panel()
        Me.grpActions = New System.Windows.Forms.GroupBox()
        Me.flowActions = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSaveConfig = New System.Windows.Forms.Button()
        Me.grpOptions = New System.Windows.Forms.GroupBox()
        Me.lblPriceFont = New System.Windows.Forms.Label()
        Me.numPriceFont = New System.Windows.Forms.NumericUpDown()
        Me.lblNameFont = New System.Windows.Forms.Label()
        Me.numNameFont = New System.Windows.Forms.NumericUpDown()
        Me.lblOffsetY = New System.Windows.Forms.Label()
        Me.numOffsetY = New System.Windows.Forms.NumericUpDown()
        Me.lblOffsetX = New System.Windows.Forms.Label()
        Me.numOffsetX = New System.Windows.Forms.NumericUpDown()
        Me.chkTrimText = New System.Windows.Forms.CheckBox()
        Me.chkBorder = New System.Windows.Forms.CheckBox()
        Me.chkShowCode = New System.Windows.Forms.CheckBox()
        Me.chkShowPrice = New System.Windows.Forms.CheckBox()
        Me.chkShowName = New System.Windows.Forms.CheckBox()
        Me.grpLayout = New System.Windows.Forms.GroupBox()
        Me.tblLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.numQty = New System.Windows.Forms.NumericUpDown()
        Me.comboPreset = New System.Windows.Forms.ComboBox()
        Me.comboPrinter = New System.Windows.Forms.ComboBox()
        Me.lblPaperWidth = New System.Windows.Forms.Label()
        Me.numPaperWidth = New System.Windows.Forms.NumericUpDown()
        Me.lblPaperHeight = New System.Windows.Forms.Label()
        Me.numPaperHeight = New System.Windows.Forms.NumericUpDown()
        Me.lblLabelWidth = New System.Windows.Forms.Label()
        Me.numLabelWidth = New System.Windows.Forms.NumericUpDown()
        Me.lblLabelHeight = New System.Windows.Forms.Label()
        Me.numLabelHeight = New System.Windows.Forms.NumericUpDown()
        Me.lblGapY = New System.Windows.Forms.Label()
        Me.numGapY = New System.Windows.Forms.NumericUpDown()
        Me.lblGapX = New System.Windows.Forms.Label()
        Me.numGapX = New System.Windows.Forms.NumericUpDown()
        Me.numMarginTop = New System.Windows.Forms.NumericUpDown()
        Me.lblMarginTop = New System.Windows.Forms.Label()
        Me.lblMarginLeft = New System.Windows.Forms.Label()
        Me.numMarginLeft = New System.Windows.Forms.NumericUpDown()
        Me.numStartColumn = New System.Windows.Forms.NumericUpDown()
        Me.lblStartColumn = New System.Windows.Forms.Label()
        Me.lblColumns = New System.Windows.Forms.Label()
        Me.numColumns = New System.Windows.Forms.NumericUpDown()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.lblPrinter = New System.Windows.Forms.Label()
        Me.lblPreset = New System.Windows.Forms.Label()
        Me.grpItem = New System.Windows.Forms.GroupBox()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.previewControl = New System.Windows.Forms.PrintPreviewControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.panelLeft.SuspendLayout()
        Me.grpActions.SuspendLayout()
        Me.flowActions.SuspendLayout()
        Me.grpOptions.SuspendLayout()
        CType(Me.numPriceFont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNameFont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOffsetY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOffsetX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLayout.SuspendLayout()
        Me.tblLayout.SuspendLayout()
        CType(Me.numQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPaperWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPaperHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLabelWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLabelHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGapY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGapX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMarginTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMarginLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStartColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpItem.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelLeft
        '
        Me.panelLeft.AutoScroll = True
        Me.panelLeft.Controls.Add(Me.grpActions)
        Me.panelLeft.Controls.Add(Me.grpOptions)
        Me.panelLeft.Controls.Add(Me.grpLayout)
        Me.panelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelLeft.Location = New System.Drawing.Point(0, 79)
        Me.panelLeft.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.panelLeft.Name = "panelLeft"
        Me.panelLeft.Size = New System.Drawing.Size(333, 644)
        Me.panelLeft.TabIndex = 0
        '
        'grpActions
        '
        Me.grpActions.Controls.Add(Me.flowActions)
        Me.grpActions.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpActions.ForeColor = System.Drawing.Color.Blue
        Me.grpActions.Location = New System.Drawing.Point(0, 544)
        Me.grpActions.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpActions.Name = "grpActions"
        Me.grpActions.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpActions.Size = New System.Drawing.Size(333, 95)
        Me.grpActions.TabIndex = 0
        Me.grpActions.TabStop = False
        Me.grpActions.Text = "4. คำสั่ง"
        '
        'flowActions
        '
        Me.flowActions.Controls.Add(Me.btnLoad)
        Me.flowActions.Controls.Add(Me.btnPreview)
        Me.flowActions.Controls.Add(Me.btnPrint)
        Me.flowActions.Controls.Add(Me.btnSaveConfig)
        Me.flowActions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowActions.Location = New System.Drawing.Point(2, 19)
        Me.flowActions.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.flowActions.Name = "flowActions"
        Me.flowActions.Size = New System.Drawing.Size(329, 73)
        Me.flowActions.TabIndex = 0
        '
        'btnLoad
        '
        Me.btnLoad.Image = My.Resources.Resources.refresh_16x16
        Me.btnLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoad.Location = New System.Drawing.Point(2, 3)
        Me.btnLoad.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(104, 38)
        Me.btnLoad.TabIndex = 0
        Me.btnLoad.Text = "ข้อมูล"
        '
        'btnPreview
        '
        Me.btnPreview.Image = My.Resources.Resources.refresh_16x16
        Me.btnPreview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPreview.Location = New System.Drawing.Point(110, 3)
        Me.btnPreview.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(104, 38)
        Me.btnPreview.TabIndex = 1
        Me.btnPreview.Text = "ตัวอย่าง"
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.print_16x16
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(218, 3)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 38)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "พิมพ์"
        '
        'btnSaveConfig
        '
        Me.btnSaveConfig.Location = New System.Drawing.Point(2, 47)
        Me.btnSaveConfig.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnSaveConfig.Name = "btnSaveConfig"
        Me.btnSaveConfig.Size = New System.Drawing.Size(104, 25)
        Me.btnSaveConfig.TabIndex = 3
        Me.btnSaveConfig.Text = "จำการตั้งค่า"
        '
        'grpOptions
        '
        Me.grpOptions.Controls.Add(Me.lblPriceFont)
        Me.grpOptions.Controls.Add(Me.numPriceFont)
        Me.grpOptions.Controls.Add(Me.lblNameFont)
        Me.grpOptions.Controls.Add(Me.numNameFont)
        Me.grpOptions.Controls.Add(Me.lblOffsetY)
        Me.grpOptions.Controls.Add(Me.numOffsetY)
        Me.grpOptions.Controls.Add(Me.lblOffsetX)
        Me.grpOptions.Controls.Add(Me.numOffsetX)
        Me.grpOptions.Controls.Add(Me.chkTrimText)
        Me.grpOptions.Controls.Add(Me.chkBorder)
        Me.grpOptions.Controls.Add(Me.chkShowCode)
        Me.grpOptions.Controls.Add(Me.chkShowPrice)
        Me.grpOptions.Controls.Add(Me.chkShowName)
        Me.grpOptions.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpOptions.ForeColor = System.Drawing.Color.Blue
        Me.grpOptions.Location = New System.Drawing.Point(0, 341)
        Me.grpOptions.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpOptions.Name = "grpOptions"
        Me.grpOptions.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpOptions.Size = New System.Drawing.Size(333, 203)
        Me.grpOptions.TabIndex = 1
        Me.grpOptions.TabStop = False
        Me.grpOptions.Text = "3. เลือกการแสดงผล"
        '
        'lblPriceFont
        '
        Me.lblPriceFont.AutoSize = True
        Me.lblPriceFont.ForeColor = System.Drawing.Color.Black
        Me.lblPriceFont.Location = New System.Drawing.Point(49, 122)
        Me.lblPriceFont.Name = "lblPriceFont"
        Me.lblPriceFont.Size = New System.Drawing.Size(78, 16)
        Me.lblPriceFont.TabIndex = 7
        Me.lblPriceFont.Text = "ราคา (ขนาด)"
        '
        'numPriceFont
        '
        Me.numPriceFont.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPriceFont.Location = New System.Drawing.Point(130, 120)
        Me.numPriceFont.Name = "numPriceFont"
        Me.numPriceFont.Size = New System.Drawing.Size(71, 23)
        Me.numPriceFont.TabIndex = 6
        '
        'lblNameFont
        '
        Me.lblNameFont.AutoSize = True
        Me.lblNameFont.ForeColor = System.Drawing.Color.Black
        Me.lblNameFont.Location = New System.Drawing.Point(29, 97)
        Me.lblNameFont.Name = "lblNameFont"
        Me.lblNameFont.Size = New System.Drawing.Size(98, 16)
        Me.lblNameFont.TabIndex = 5
        Me.lblNameFont.Text = "ชื่อสินค้า (ขนาด)"
        '
        'numNameFont
        '
        Me.numNameFont.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNameFont.Location = New System.Drawing.Point(130, 95)
        Me.numNameFont.Name = "numNameFont"
        Me.numNameFont.Size = New System.Drawing.Size(71, 23)
        Me.numNameFont.TabIndex = 4
        '
        'lblOffsetY
        '
        Me.lblOffsetY.AutoSize = True
        Me.lblOffsetY.ForeColor = System.Drawing.Color.Black
        Me.lblOffsetY.Location = New System.Drawing.Point(18, 172)
        Me.lblOffsetY.Name = "lblOffsetY"
        Me.lblOffsetY.Size = New System.Drawing.Size(109, 16)
        Me.lblOffsetY.TabIndex = 11
        Me.lblOffsetY.Text = "บน Offset Y (mm)"
        '
        'numOffsetY
        '
        Me.numOffsetY.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.numOffsetY.Location = New System.Drawing.Point(130, 170)
        Me.numOffsetY.Name = "numOffsetY"
        Me.numOffsetY.Size = New System.Drawing.Size(71, 23)
        Me.numOffsetY.TabIndex = 10
        '
        'lblOffsetX
        '
        Me.lblOffsetX.AutoSize = True
        Me.lblOffsetX.ForeColor = System.Drawing.Color.Black
        Me.lblOffsetX.Location = New System.Drawing.Point(10, 147)
        Me.lblOffsetX.Name = "lblOffsetX"
        Me.lblOffsetX.Size = New System.Drawing.Size(117, 16)
        Me.lblOffsetX.TabIndex = 9
        Me.lblOffsetX.Text = "ซ้าย Offset X (mm)"
        '
        'numOffsetX
        '
        Me.numOffsetX.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.numOffsetX.Location = New System.Drawing.Point(130, 145)
        Me.numOffsetX.Name = "numOffsetX"
        Me.numOffsetX.Size = New System.Drawing.Size(71, 23)
        Me.numOffsetX.TabIndex = 8
        '
        'chkTrimText
        '
        Me.chkTrimText.AutoSize = True
        Me.chkTrimText.ForeColor = System.Drawing.Color.Black
        Me.chkTrimText.Location = New System.Drawing.Point(14, 71)
        Me.chkTrimText.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkTrimText.Name = "chkTrimText"
        Me.chkTrimText.Size = New System.Drawing.Size(89, 20)
        Me.chkTrimText.TabIndex = 12
        Me.chkTrimText.Text = "ตัดชื่อสินค้า"
        '
        'chkBorder
        '
        Me.chkBorder.AutoSize = True
        Me.chkBorder.ForeColor = System.Drawing.Color.Black
        Me.chkBorder.Location = New System.Drawing.Point(130, 45)
        Me.chkBorder.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkBorder.Name = "chkBorder"
        Me.chkBorder.Size = New System.Drawing.Size(135, 20)
        Me.chkBorder.TabIndex = 0
        Me.chkBorder.Text = "ตีกรอบดวงสติ๊กเกอร์"
        '
        'chkShowCode
        '
        Me.chkShowCode.AutoSize = True
        Me.chkShowCode.ForeColor = System.Drawing.Color.Black
        Me.chkShowCode.Location = New System.Drawing.Point(130, 21)
        Me.chkShowCode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkShowCode.Name = "chkShowCode"
        Me.chkShowCode.Size = New System.Drawing.Size(135, 20)
        Me.chkShowCode.TabIndex = 1
        Me.chkShowCode.Text = "แสดงรหัสใต้บาร์โค้ด"
        '
        'chkShowPrice
        '
        Me.chkShowPrice.AutoSize = True
        Me.chkShowPrice.ForeColor = System.Drawing.Color.Black
        Me.chkShowPrice.Location = New System.Drawing.Point(13, 45)
        Me.chkShowPrice.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkShowPrice.Name = "chkShowPrice"
        Me.chkShowPrice.Size = New System.Drawing.Size(83, 20)
        Me.chkShowPrice.TabIndex = 2
        Me.chkShowPrice.Text = "แสดงราคา"
        '
        'chkShowName
        '
        Me.chkShowName.AutoSize = True
        Me.chkShowName.ForeColor = System.Drawing.Color.Black
        Me.chkShowName.Location = New System.Drawing.Point(13, 21)
        Me.chkShowName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkShowName.Name = "chkShowName"
        Me.chkShowName.Size = New System.Drawing.Size(103, 20)
        Me.chkShowName.TabIndex = 3
        Me.chkShowName.Text = "แสดงชื่อสินค้า"
        '
        'grpLayout
        '
        Me.grpLayout.Controls.Add(Me.tblLayout)
        Me.grpLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpLayout.ForeColor = System.Drawing.Color.Blue
        Me.grpLayout.Location = New System.Drawing.Point(0, 0)
        Me.grpLayout.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpLayout.Name = "grpLayout"
        Me.grpLayout.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpLayout.Size = New System.Drawing.Size(333, 341)
        Me.grpLayout.TabIndex = 2
        Me.grpLayout.TabStop = False
        Me.grpLayout.Text = "2. ตั้งค่าหน้ากระดาษ"
        '
        'tblLayout
        '
        Me.tblLayout.ColumnCount = 2
        Me.tblLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.tblLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblLayout.Controls.Add(Me.numQty, 1, 6)
        Me.tblLayout.Controls.Add(Me.comboPreset, 1, 0)
        Me.tblLayout.Controls.Add(Me.comboPrinter, 1, 1)
        Me.tblLayout.Controls.Add(Me.lblPaperWidth, 0, 2)
        Me.tblLayout.Controls.Add(Me.numPaperWidth, 1, 2)
        Me.tblLayout.Controls.Add(Me.lblPaperHeight, 0, 3)
        Me.tblLayout.Controls.Add(Me.numPaperHeight, 1, 3)
        Me.tblLayout.Controls.Add(Me.lblLabelWidth, 0, 4)
        Me.tblLayout.Controls.Add(Me.numLabelWidth, 1, 4)
        Me.tblLayout.Controls.Add(Me.lblLabelHeight, 0, 5)
        Me.tblLayout.Controls.Add(Me.numLabelHeight, 1, 5)
        Me.tblLayout.Controls.Add(Me.lblGapY, 0, 12)
        Me.tblLayout.Controls.Add(Me.numGapY, 1, 12)
        Me.tblLayout.Controls.Add(Me.lblGapX, 0, 11)
        Me.tblLayout.Controls.Add(Me.numGapX, 1, 11)
        Me.tblLayout.Controls.Add(Me.numMarginTop, 1, 10)
        Me.tblLayout.Controls.Add(Me.lblMarginTop, 0, 10)
        Me.tblLayout.Controls.Add(Me.lblMarginLeft, 0, 9)
        Me.tblLayout.Controls.Add(Me.numMarginLeft, 1, 9)
        Me.tblLayout.Controls.Add(Me.numStartColumn, 1, 8)
        Me.tblLayout.Controls.Add(Me.lblStartColumn, 0, 8)
        Me.tblLayout.Controls.Add(Me.lblColumns, 0, 7)
        Me.tblLayout.Controls.Add(Me.numColumns, 1, 7)
        Me.tblLayout.Controls.Add(Me.lblQty, 0, 6)
        Me.tblLayout.Controls.Add(Me.lblPrinter, 0, 0)
        Me.tblLayout.Controls.Add(Me.lblPreset, 0, 1)
        Me.tblLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblLayout.Location = New System.Drawing.Point(2, 19)
        Me.tblLayout.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tblLayout.Name = "tblLayout"
        Me.tblLayout.RowCount = 13
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblLayout.Size = New System.Drawing.Size(329, 319)
        Me.tblLayout.TabIndex = 0
        '
        'numQty
        '
        Me.numQty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numQty.Location = New System.Drawing.Point(128, 147)
        Me.numQty.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numQty.Name = "numQty"
        Me.numQty.Size = New System.Drawing.Size(68, 26)
        Me.numQty.TabIndex = 7
        '
        'comboPreset
        '
        Me.comboPreset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comboPreset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPreset.Location = New System.Drawing.Point(128, 3)
        Me.comboPreset.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.comboPreset.Name = "comboPreset"
        Me.comboPreset.Size = New System.Drawing.Size(199, 24)
        Me.comboPreset.TabIndex = 1
        '
        'comboPrinter
        '
        Me.comboPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPrinter.Location = New System.Drawing.Point(128, 27)
        Me.comboPrinter.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.comboPrinter.Name = "comboPrinter"
        Me.comboPrinter.Size = New System.Drawing.Size(199, 24)
        Me.comboPrinter.TabIndex = 3
        '
        'lblPaperWidth
        '
        Me.lblPaperWidth.ForeColor = System.Drawing.Color.Black
        Me.lblPaperWidth.Location = New System.Drawing.Point(2, 48)
        Me.lblPaperWidth.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPaperWidth.Name = "lblPaperWidth"
        Me.lblPaperWidth.Size = New System.Drawing.Size(122, 23)
        Me.lblPaperWidth.TabIndex = 4
        Me.lblPaperWidth.Text = "กว้างกระดาษ (mm)"
        Me.lblPaperWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numPaperWidth
        '
        Me.numPaperWidth.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPaperWidth.Location = New System.Drawing.Point(128, 51)
        Me.numPaperWidth.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numPaperWidth.Name = "numPaperWidth"
        Me.numPaperWidth.Size = New System.Drawing.Size(68, 26)
        Me.numPaperWidth.TabIndex = 5
        '
        'lblPaperHeight
        '
        Me.lblPaperHeight.ForeColor = System.Drawing.Color.Black
        Me.lblPaperHeight.Location = New System.Drawing.Point(2, 72)
        Me.lblPaperHeight.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPaperHeight.Name = "lblPaperHeight"
        Me.lblPaperHeight.Size = New System.Drawing.Size(122, 23)
        Me.lblPaperHeight.TabIndex = 6
        Me.lblPaperHeight.Text = "สูงกระดาษ (mm)"
        Me.lblPaperHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numPaperHeight
        '
        Me.numPaperHeight.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPaperHeight.Location = New System.Drawing.Point(128, 75)
        Me.numPaperHeight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numPaperHeight.Name = "numPaperHeight"
        Me.numPaperHeight.Size = New System.Drawing.Size(68, 26)
        Me.numPaperHeight.TabIndex = 7
        '
        'lblLabelWidth
        '
        Me.lblLabelWidth.ForeColor = System.Drawing.Color.Black
        Me.lblLabelWidth.Location = New System.Drawing.Point(2, 96)
        Me.lblLabelWidth.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLabelWidth.Name = "lblLabelWidth"
        Me.lblLabelWidth.Size = New System.Drawing.Size(122, 23)
        Me.lblLabelWidth.TabIndex = 8
        Me.lblLabelWidth.Text = "ความกว้างดวง (mm)"
        Me.lblLabelWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numLabelWidth
        '
        Me.numLabelWidth.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLabelWidth.Location = New System.Drawing.Point(128, 99)
        Me.numLabelWidth.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numLabelWidth.Name = "numLabelWidth"
        Me.numLabelWidth.Size = New System.Drawing.Size(68, 26)
        Me.numLabelWidth.TabIndex = 9
        '
        'lblLabelHeight
        '
        Me.lblLabelHeight.ForeColor = System.Drawing.Color.Black
        Me.lblLabelHeight.Location = New System.Drawing.Point(2, 120)
        Me.lblLabelHeight.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLabelHeight.Name = "lblLabelHeight"
        Me.lblLabelHeight.Size = New System.Drawing.Size(122, 23)
        Me.lblLabelHeight.TabIndex = 10
        Me.lblLabelHeight.Text = "ความสูงแท่ง (mm)"
        Me.lblLabelHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numLabelHeight
        '
        Me.numLabelHeight.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLabelHeight.Location = New System.Drawing.Point(128, 123)
        Me.numLabelHeight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numLabelHeight.Name = "numLabelHeight"
        Me.numLabelHeight.Size = New System.Drawing.Size(68, 26)
        Me.numLabelHeight.TabIndex = 11
        '
        'lblGapY
        '
        Me.lblGapY.ForeColor = System.Drawing.Color.Black
        Me.lblGapY.Location = New System.Drawing.Point(2, 288)
        Me.lblGapY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGapY.Name = "lblGapY"
        Me.lblGapY.Size = New System.Drawing.Size(122, 23)
        Me.lblGapY.TabIndex = 22
        Me.lblGapY.Text = "ระยะห่าง Y (mm)"
        Me.lblGapY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numGapY
        '
        Me.numGapY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGapY.Location = New System.Drawing.Point(128, 291)
        Me.numGapY.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numGapY.Name = "numGapY"
        Me.numGapY.Size = New System.Drawing.Size(68, 26)
        Me.numGapY.TabIndex = 23
        '
        'lblGapX
        '
        Me.lblGapX.ForeColor = System.Drawing.Color.Black
        Me.lblGapX.Location = New System.Drawing.Point(2, 264)
        Me.lblGapX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGapX.Name = "lblGapX"
        Me.lblGapX.Size = New System.Drawing.Size(122, 23)
        Me.lblGapX.TabIndex = 20
        Me.lblGapX.Text = "ระยะห่าง X (mm)"
        Me.lblGapX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numGapX
        '
        Me.numGapX.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGapX.Location = New System.Drawing.Point(128, 267)
        Me.numGapX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numGapX.Name = "numGapX"
        Me.numGapX.Size = New System.Drawing.Size(68, 26)
        Me.numGapX.TabIndex = 21
        '
        'numMarginTop
        '
        Me.numMarginTop.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMarginTop.Location = New System.Drawing.Point(128, 243)
        Me.numMarginTop.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numMarginTop.Name = "numMarginTop"
        Me.numMarginTop.Size = New System.Drawing.Size(68, 26)
        Me.numMarginTop.TabIndex = 19
        '
        'lblMarginTop
        '
        Me.lblMarginTop.ForeColor = System.Drawing.Color.Black
        Me.lblMarginTop.Location = New System.Drawing.Point(2, 240)
        Me.lblMarginTop.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMarginTop.Name = "lblMarginTop"
        Me.lblMarginTop.Size = New System.Drawing.Size(122, 23)
        Me.lblMarginTop.TabIndex = 18
        Me.lblMarginTop.Text = "ขอบบน (mm)"
        Me.lblMarginTop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMarginLeft
        '
        Me.lblMarginLeft.ForeColor = System.Drawing.Color.Black
        Me.lblMarginLeft.Location = New System.Drawing.Point(2, 216)
        Me.lblMarginLeft.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMarginLeft.Name = "lblMarginLeft"
        Me.lblMarginLeft.Size = New System.Drawing.Size(122, 23)
        Me.lblMarginLeft.TabIndex = 16
        Me.lblMarginLeft.Text = "ขอบซ้าย (mm)"
        Me.lblMarginLeft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numMarginLeft
        '
        Me.numMarginLeft.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMarginLeft.Location = New System.Drawing.Point(128, 219)
        Me.numMarginLeft.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numMarginLeft.Name = "numMarginLeft"
        Me.numMarginLeft.Size = New System.Drawing.Size(68, 26)
        Me.numMarginLeft.TabIndex = 17
        '
        'numStartColumn
        '
        Me.numStartColumn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numStartColumn.Location = New System.Drawing.Point(128, 195)
        Me.numStartColumn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numStartColumn.Name = "numStartColumn"
        Me.numStartColumn.Size = New System.Drawing.Size(68, 26)
        Me.numStartColumn.TabIndex = 15
        '
        'lblStartColumn
        '
        Me.lblStartColumn.ForeColor = System.Drawing.Color.Black
        Me.lblStartColumn.Location = New System.Drawing.Point(2, 192)
        Me.lblStartColumn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStartColumn.Name = "lblStartColumn"
        Me.lblStartColumn.Size = New System.Drawing.Size(122, 23)
        Me.lblStartColumn.TabIndex = 14
        Me.lblStartColumn.Text = "เริ่มคอลัมน์ที่"
        Me.lblStartColumn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColumns
        '
        Me.lblColumns.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblColumns.Location = New System.Drawing.Point(2, 168)
        Me.lblColumns.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblColumns.Name = "lblColumns"
        Me.lblColumns.Size = New System.Drawing.Size(122, 23)
        Me.lblColumns.TabIndex = 12
        Me.lblColumns.Text = "จำนวนคอลัมน์"
        Me.lblColumns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numColumns
        '
        Me.numColumns.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numColumns.Location = New System.Drawing.Point(128, 171)
        Me.numColumns.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numColumns.Name = "numColumns"
        Me.numColumns.Size = New System.Drawing.Size(68, 26)
        Me.numColumns.TabIndex = 13
        '
        'lblQty
        '
        Me.lblQty.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblQty.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblQty.Location = New System.Drawing.Point(13, 144)
        Me.lblQty.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(111, 24)
        Me.lblQty.TabIndex = 6
        Me.lblQty.Text = "จำนวน (ดวง)"
        Me.lblQty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrinter
        '
        Me.lblPrinter.ForeColor = System.Drawing.Color.Black
        Me.lblPrinter.Location = New System.Drawing.Point(2, 0)
        Me.lblPrinter.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(122, 23)
        Me.lblPrinter.TabIndex = 2
        Me.lblPrinter.Text = "เครื่องพิมพ์"
        Me.lblPrinter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPreset
        '
        Me.lblPreset.ForeColor = System.Drawing.Color.Black
        Me.lblPreset.Location = New System.Drawing.Point(2, 24)
        Me.lblPreset.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPreset.Name = "lblPreset"
        Me.lblPreset.Size = New System.Drawing.Size(122, 23)
        Me.lblPreset.TabIndex = 0
        Me.lblPreset.Text = "รูปแบบกระดาษ"
        Me.lblPreset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpItem
        '
        Me.grpItem.Controls.Add(Me.lblCode)
        Me.grpItem.Controls.Add(Me.txtCode)
        Me.grpItem.Controls.Add(Me.txtName)
        Me.grpItem.Controls.Add(Me.txtPrice)
        Me.grpItem.Controls.Add(Me.lblPrice)
        Me.grpItem.Controls.Add(Me.lblName)
        Me.grpItem.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpItem.ForeColor = System.Drawing.Color.Blue
        Me.grpItem.Location = New System.Drawing.Point(2, 24)
        Me.grpItem.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpItem.Name = "grpItem"
        Me.grpItem.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grpItem.Size = New System.Drawing.Size(1277, 50)
        Me.grpItem.TabIndex = 3
        Me.grpItem.TabStop = False
        Me.grpItem.Text = "1. ข้อมูลสินค้า"
        '
        'lblCode
        '
        Me.lblCode.ForeColor = System.Drawing.Color.Black
        Me.lblCode.Location = New System.Drawing.Point(9, 17)
        Me.lblCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(63, 23)
        Me.lblCode.TabIndex = 0
        Me.lblCode.Text = "รหัสสินค้า"
        Me.lblCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(76, 17)
        Me.txtCode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ReadOnly = True
        Me.txtCode.Size = New System.Drawing.Size(195, 23)
        Me.txtCode.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(354, 17)
        Me.txtName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(746, 23)
        Me.txtName.TabIndex = 3
        '
        'txtPrice
        '
        Me.txtPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrice.Location = New System.Drawing.Point(1169, 17)
        Me.txtPrice.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(99, 23)
        Me.txtPrice.TabIndex = 5
        '
        'lblPrice
        '
        Me.lblPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrice.ForeColor = System.Drawing.Color.Black
        Me.lblPrice.Location = New System.Drawing.Point(1121, 17)
        Me.lblPrice.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(44, 23)
        Me.lblPrice.TabIndex = 4
        Me.lblPrice.Text = "ราคา"
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName
        '
        Me.lblName.ForeColor = System.Drawing.Color.Black
        Me.lblName.Location = New System.Drawing.Point(280, 17)
        Me.lblName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(70, 23)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "ชื่อสินค้า"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatus
        '
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblStatus.Location = New System.Drawing.Point(2, 2)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatus.Size = New System.Drawing.Size(1277, 22)
        Me.lblStatus.TabIndex = 4
        Me.lblStatus.Text = "สถานะ"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'previewControl
        '
        Me.previewControl.AutoZoom = False
        Me.previewControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.previewControl.Location = New System.Drawing.Point(2, 2)
        Me.previewControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.previewControl.Name = "previewControl"
        Me.previewControl.Size = New System.Drawing.Size(944, 640)
        Me.previewControl.TabIndex = 0
        Me.previewControl.UseAntiAlias = True
        Me.previewControl.Zoom = 1.0R
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.previewControl)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(333, 79)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(948, 644)
        Me.PanelControl2.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.grpItem)
        Me.PanelControl1.Controls.Add(Me.lblStatus)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1281, 79)
        Me.PanelControl1.TabIndex = 3
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(333, 79)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 644)
        Me.SplitterControl1.TabIndex = 4
        Me.SplitterControl1.TabStop = False
        '
        'frm_PrintBarcode_prd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 723)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.panelLeft)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Image = My.Resources.Resources.print_16x16
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_PrintBarcode_prd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "พิมพ์บาร์โค้ดสินค้า"
        Me.panelLeft.ResumeLayout(False)
        Me.grpActions.ResumeLayout(False)
        Me.flowActions.ResumeLayout(False)
        Me.grpOptions.ResumeLayout(False)
        Me.grpOptions.PerformLayout()
        CType(Me.numPriceFont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNameFont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOffsetY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOffsetX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLayout.ResumeLayout(False)
        Me.tblLayout.ResumeLayout(False)
        CType(Me.numQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPaperWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPaperHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLabelWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLabelHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGapY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGapX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMarginTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMarginLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStartColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpItem.ResumeLayout(False)
        Me.grpItem.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelLeft As Panel
    Friend WithEvents grpActions As GroupBox
    Friend WithEvents flowActions As FlowLayoutPanel
    Friend WithEvents btnLoad As Button
    Friend WithEvents btnPreview As Button
    Friend WithEvents btnPrint As Button
    Friend WithEvents btnSaveConfig As Button
    Friend WithEvents grpOptions As GroupBox
    Friend WithEvents lblPriceFont As Label
    Friend WithEvents numPriceFont As NumericUpDown
    Friend WithEvents lblNameFont As Label
    Friend WithEvents numNameFont As NumericUpDown
    Friend WithEvents lblOffsetY As Label
    Friend WithEvents numOffsetY As NumericUpDown
    Friend WithEvents lblOffsetX As Label
    Friend WithEvents numOffsetX As NumericUpDown
    Friend WithEvents chkTrimText As CheckBox
    Friend WithEvents chkBorder As CheckBox
    Friend WithEvents chkShowCode As CheckBox
    Friend WithEvents chkShowPrice As CheckBox
    Friend WithEvents chkShowName As CheckBox
    Friend WithEvents grpLayout As GroupBox
    Friend WithEvents tblLayout As TableLayoutPanel
    Friend WithEvents lblPreset As Label
    Friend WithEvents comboPreset As ComboBox
    Friend WithEvents lblPrinter As Label
    Friend WithEvents comboPrinter As ComboBox
    Friend WithEvents lblPaperWidth As Label
    Friend WithEvents numPaperWidth As NumericUpDown
    Friend WithEvents lblPaperHeight As Label
    Friend WithEvents numPaperHeight As NumericUpDown
    Friend WithEvents lblLabelWidth As Label
    Friend WithEvents numLabelWidth As NumericUpDown
    Friend WithEvents lblLabelHeight As Label
    Friend WithEvents numLabelHeight As NumericUpDown
    Friend WithEvents lblColumns As Label
    Friend WithEvents numColumns As NumericUpDown
    Friend WithEvents lblStartColumn As Label
    Friend WithEvents numStartColumn As NumericUpDown
    Friend WithEvents lblMarginLeft As Label
    Friend WithEvents numMarginLeft As NumericUpDown
    Friend WithEvents lblMarginTop As Label
    Friend WithEvents numMarginTop As NumericUpDown
    Friend WithEvents lblGapX As Label
    Friend WithEvents numGapX As NumericUpDown
    Friend WithEvents lblGapY As Label
    Friend WithEvents numGapY As NumericUpDown
    Friend WithEvents grpItem As GroupBox
    Friend WithEvents lblCode As Label
    Friend WithEvents txtCode As TextBox
    Friend WithEvents lblName As Label
    Friend WithEvents txtName As TextBox
    Friend WithEvents lblPrice As Label
    Friend WithEvents txtPrice As TextBox
    Friend WithEvents lblQty As Label
    Friend WithEvents numQty As NumericUpDown
    Friend WithEvents lblStatus As Label
    Friend WithEvents previewControl As PrintPreviewControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
End Class
