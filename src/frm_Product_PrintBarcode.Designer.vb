<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_PrintBarcode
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
        Dim CustomCodeGenerator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_PrintBarcode))
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.Report_Barcode_Code1281 = New ElvoVio._0._0.Report_Barcode_Code128_A9()
        Me.Report_Barcode_Code128_A51 = New ElvoVio._0._0.Report_Barcode_Code128_A5()
        Me.Report_Barcode_Code128_A4_3Prd1 = New ElvoVio._0._0.Report_Barcode_Code128_A4_3Prd()
        Me.Report_Barcode_Code128_A4_4Prd1 = New ElvoVio._0._0.Report_Barcode_Code128_A4_4Prd()
        Me.Report_Barcode_Code128_A4_Cus1 = New ElvoVio._0._0.Report_Barcode_Code128_A4_Cus()
        Me.Txt_BarCode128 = New DevExpress.XtraEditors.BarCodeControl()
        Me.Txt_Prd_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Pag = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Numeric_Amount = New System.Windows.Forms.NumericUpDown()
        Me.Chk_Show_Price = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Pag2 = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Numeric_Amount2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btn_Show_Barcode2 = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btn_Show_BarcodePK = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Show_Barcode1 = New DevExpress.XtraEditors.CheckButton()
        Me.Group_Detail = New DevExpress.XtraEditors.GroupControl()
        CType(Me.Report_Barcode_Code1281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Barcode_Code128_A51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Barcode_Code128_A4_3Prd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Barcode_Code128_A4_4Prd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Barcode_Code128_A4_Cus1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Show_Price.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Amount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Group_Detail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Detail.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 97)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1046, 579)
        Me.ReportViewer1.TabIndex = 3
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'ReportBook1
        '
        Me.ReportBook1.Reports.Add(Me.Report_Barcode_Code1281)
        Me.ReportBook1.Reports.Add(Me.Report_Barcode_Code128_A51)
        Me.ReportBook1.Reports.Add(Me.Report_Barcode_Code128_A4_3Prd1)
        Me.ReportBook1.Reports.Add(Me.Report_Barcode_Code128_A4_4Prd1)
        Me.ReportBook1.Reports.Add(Me.Report_Barcode_Code128_A4_Cus1)
        '
        'Report_Barcode_Code1281
        '
        Me.Report_Barcode_Code1281.Name = "Report_Barcode_EAN13"
        '
        'Report_Barcode_Code128_A51
        '
        Me.Report_Barcode_Code128_A51.Name = "Report_Barcode_Code128_A5"
        '
        'Report_Barcode_Code128_A4_3Prd1
        '
        Me.Report_Barcode_Code128_A4_3Prd1.Name = "Report_Barcode_Code128_A4_3Prd"
        '
        'Report_Barcode_Code128_A4_4Prd1
        '
        Me.Report_Barcode_Code128_A4_4Prd1.Name = "Report_Barcode_Code128_A4_4Prd"
        '
        'Report_Barcode_Code128_A4_Cus1
        '
        Me.Report_Barcode_Code128_A4_Cus1.Name = "Report_Barcode_Code128_A4"
        '
        'Txt_BarCode128
        '
        Me.Txt_BarCode128.Location = New System.Drawing.Point(254, 24)
        Me.Txt_BarCode128.Module = 1.0R
        Me.Txt_BarCode128.Name = "Txt_BarCode128"
        Me.Txt_BarCode128.Padding = New System.Windows.Forms.Padding(10, 2, 10, 0)
        Me.Txt_BarCode128.Size = New System.Drawing.Size(202, 55)
        Me.Txt_BarCode128.Symbology = CustomCodeGenerator1
        Me.Txt_BarCode128.TabIndex = 77
        Me.Txt_BarCode128.Text = "8851123212113"
        '
        'Txt_Prd_ID
        '
        Me.Txt_Prd_ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Prd_ID.Enabled = False
        Me.Txt_Prd_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_ID.Location = New System.Drawing.Point(68, 25)
        Me.Txt_Prd_ID.Name = "Txt_Prd_ID"
        Me.Txt_Prd_ID.ReadOnly = True
        Me.Txt_Prd_ID.Size = New System.Drawing.Size(180, 23)
        Me.Txt_Prd_ID.TabIndex = 50
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl1.TabIndex = 51
        Me.LabelControl1.Text = "หมายเลข"
        '
        'Txt_Prd_Name
        '
        Me.Txt_Prd_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Prd_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Name.Location = New System.Drawing.Point(68, 54)
        Me.Txt_Prd_Name.Name = "Txt_Prd_Name"
        Me.Txt_Prd_Name.ReadOnly = True
        Me.Txt_Prd_Name.Size = New System.Drawing.Size(180, 23)
        Me.Txt_Prd_Name.TabIndex = 53
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(10, 57)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl2.TabIndex = 54
        Me.LabelControl2.Text = "ชื่อรายการ"
        '
        'Comb_Pag
        '
        Me.Comb_Pag.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Pag.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Pag.BackColor = System.Drawing.Color.White
        Me.Comb_Pag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Pag.ForeColor = System.Drawing.Color.Black
        Me.Comb_Pag.FormattingEnabled = True
        Me.Comb_Pag.Location = New System.Drawing.Point(96, 24)
        Me.Comb_Pag.Name = "Comb_Pag"
        Me.Comb_Pag.Size = New System.Drawing.Size(206, 24)
        Me.Comb_Pag.TabIndex = 52
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Location = New System.Drawing.Point(10, 27)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl4.TabIndex = 80
        Me.LabelControl4.Text = "ขนาดสติ็กเกอร์"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Location = New System.Drawing.Point(25, 56)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl6.TabIndex = 78
        Me.LabelControl6.Text = "จำนวนบันทัด"
        '
        'Numeric_Amount
        '
        Me.Numeric_Amount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_Amount.Location = New System.Drawing.Point(96, 54)
        Me.Numeric_Amount.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Numeric_Amount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_Amount.Name = "Numeric_Amount"
        Me.Numeric_Amount.Size = New System.Drawing.Size(87, 23)
        Me.Numeric_Amount.TabIndex = 57
        Me.Numeric_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Numeric_Amount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chk_Show_Price
        '
        Me.Chk_Show_Price.EditValue = True
        Me.Chk_Show_Price.Location = New System.Drawing.Point(189, 54)
        Me.Chk_Show_Price.Name = "Chk_Show_Price"
        Me.Chk_Show_Price.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Show_Price.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Show_Price.Properties.Appearance.Options.UseFont = True
        Me.Chk_Show_Price.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Show_Price.Properties.Caption = "แสดงราคาสินค้า"
        Me.Chk_Show_Price.Size = New System.Drawing.Size(113, 21)
        Me.Chk_Show_Price.TabIndex = 79
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Location = New System.Drawing.Point(25, 56)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl3.TabIndex = 78
        Me.LabelControl3.Text = "จำนวนบันทัด"
        '
        'Combo_Pag2
        '
        Me.Combo_Pag2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Pag2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Pag2.BackColor = System.Drawing.Color.White
        Me.Combo_Pag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Pag2.ForeColor = System.Drawing.Color.Black
        Me.Combo_Pag2.FormattingEnabled = True
        Me.Combo_Pag2.Location = New System.Drawing.Point(96, 24)
        Me.Combo_Pag2.Name = "Combo_Pag2"
        Me.Combo_Pag2.Size = New System.Drawing.Size(206, 24)
        Me.Combo_Pag2.TabIndex = 52
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Location = New System.Drawing.Point(10, 27)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl5.TabIndex = 80
        Me.LabelControl5.Text = "ขนาดสติ็กเกอร์"
        '
        'Numeric_Amount2
        '
        Me.Numeric_Amount2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_Amount2.Location = New System.Drawing.Point(96, 54)
        Me.Numeric_Amount2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Numeric_Amount2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_Amount2.Name = "Numeric_Amount2"
        Me.Numeric_Amount2.Size = New System.Drawing.Size(206, 23)
        Me.Numeric_Amount2.TabIndex = 57
        Me.Numeric_Amount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Numeric_Amount2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btn_Show_Barcode2)
        Me.GroupControl2.Controls.Add(Me.Combo_Pag2)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.Numeric_Amount2)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(483, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(506, 87)
        Me.GroupControl2.TabIndex = 83
        Me.GroupControl2.Text = "การตั้งค่าหน้ากระดาษ   "
        Me.GroupControl2.Visible = False
        '
        'btn_Show_Barcode2
        '
        Me.btn_Show_Barcode2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Show_Barcode2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Show_Barcode2.Appearance.Options.UseFont = True
        Me.btn_Show_Barcode2.Appearance.Options.UseForeColor = True
        Me.btn_Show_Barcode2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Show_Barcode2.Image = CType(resources.GetObject("btn_Show_Barcode2.Image"), System.Drawing.Image)
        Me.btn_Show_Barcode2.Location = New System.Drawing.Point(319, 24)
        Me.btn_Show_Barcode2.Name = "btn_Show_Barcode2"
        Me.btn_Show_Barcode2.Size = New System.Drawing.Size(153, 48)
        Me.btn_Show_Barcode2.TabIndex = 55
        Me.btn_Show_Barcode2.Text = "แสดงบาร์โค้ด"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.Group_Detail)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1046, 97)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btn_Show_BarcodePK)
        Me.GroupControl1.Controls.Add(Me.btn_Show_Barcode1)
        Me.GroupControl1.Controls.Add(Me.Comb_Pag)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.Numeric_Amount)
        Me.GroupControl1.Controls.Add(Me.Chk_Show_Price)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(480, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(506, 87)
        Me.GroupControl1.TabIndex = 82
        Me.GroupControl1.Text = "การตั้งค่าหน้ากระดาษ   " &
    "กระดาษขนาด A9 19x50 มม. 3 แถว / A5 13x38 มม. 4 แถว"
        Me.GroupControl1.Visible = False
        '
        'btn_Show_BarcodePK
        '
        Me.btn_Show_BarcodePK.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Show_BarcodePK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Show_BarcodePK.Appearance.Options.UseFont = True
        Me.btn_Show_BarcodePK.Appearance.Options.UseForeColor = True
        Me.btn_Show_BarcodePK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Show_BarcodePK.Image = CType(resources.GetObject("btn_Show_BarcodePK.Image"), System.Drawing.Image)
        Me.btn_Show_BarcodePK.Location = New System.Drawing.Point(319, 25)
        Me.btn_Show_BarcodePK.Name = "btn_Show_BarcodePK"
        Me.btn_Show_BarcodePK.Size = New System.Drawing.Size(153, 48)
        Me.btn_Show_BarcodePK.TabIndex = 81
        Me.btn_Show_BarcodePK.Text = "แสดงบาร์โค้ด"
        Me.btn_Show_BarcodePK.Visible = False
        '
        'btn_Show_Barcode1
        '
        Me.btn_Show_Barcode1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Show_Barcode1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Show_Barcode1.Appearance.Options.UseFont = True
        Me.btn_Show_Barcode1.Appearance.Options.UseForeColor = True
        Me.btn_Show_Barcode1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Show_Barcode1.Image = CType(resources.GetObject("btn_Show_Barcode1.Image"), System.Drawing.Image)
        Me.btn_Show_Barcode1.Location = New System.Drawing.Point(319, 24)
        Me.btn_Show_Barcode1.Name = "btn_Show_Barcode1"
        Me.btn_Show_Barcode1.Size = New System.Drawing.Size(153, 48)
        Me.btn_Show_Barcode1.TabIndex = 55
        Me.btn_Show_Barcode1.Text = "แสดงบาร์โค้ด"
        '
        'Group_Detail
        '
        Me.Group_Detail.Controls.Add(Me.Txt_BarCode128)
        Me.Group_Detail.Controls.Add(Me.Txt_Prd_ID)
        Me.Group_Detail.Controls.Add(Me.LabelControl1)
        Me.Group_Detail.Controls.Add(Me.Txt_Prd_Name)
        Me.Group_Detail.Controls.Add(Me.LabelControl2)
        Me.Group_Detail.Location = New System.Drawing.Point(5, 3)
        Me.Group_Detail.Name = "Group_Detail"
        Me.Group_Detail.Size = New System.Drawing.Size(469, 87)
        Me.Group_Detail.TabIndex = 81
        Me.Group_Detail.Text = "ข้อมูลการพิมพ์"
        '
        'frm_Product_PrintBarcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1046, 676)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Product_PrintBarcode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Product_PrintBarcode"
        CType(Me.Report_Barcode_Code1281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Barcode_Code128_A51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Barcode_Code128_A4_3Prd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Barcode_Code128_A4_4Prd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Barcode_Code128_A4_Cus1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Show_Price.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Amount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Group_Detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Detail.ResumeLayout(False)
        Me.Group_Detail.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents Report_Barcode_Code1281 As Report_Barcode_Code128_A9
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents Report_Barcode_Code128_A51 As Report_Barcode_Code128_A5
    Friend WithEvents Txt_BarCode128 As DevExpress.XtraEditors.BarCodeControl
    Friend WithEvents Txt_Prd_ID As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Show_Barcode1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Comb_Pag As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numeric_Amount As NumericUpDown
    Friend WithEvents Chk_Show_Price As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Show_Barcode2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Combo_Pag2 As ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numeric_Amount2 As NumericUpDown
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Group_Detail As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Report_Barcode_Code128_A4_3Prd1 As Report_Barcode_Code128_A4_3Prd
    Friend WithEvents Report_Barcode_Code128_A4_4Prd1 As Report_Barcode_Code128_A4_4Prd
    Friend WithEvents Report_Barcode_Code128_A4_Cus1 As Report_Barcode_Code128_A4_Cus
    Friend WithEvents btn_Show_BarcodePK As DevExpress.XtraEditors.CheckButton
End Class
