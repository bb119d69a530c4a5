Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' A4 portrait invoice. Header and footer fields bind to SqlDataSource1, while the line items bind
''' to SqlDataSource2 through Table1.
''' </summary>
Public Class Print_preview_Invoice
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The controls and data sources exist only after InitializeComponent has set them up between
    ''' BeginInit and EndInit.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_preview_Invoice))
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txt_iv_number = New Telerik.Reporting.TextBox()
        Me.txt_iv_date = New Telerik.Reporting.TextBox()
        Me.txt_payment_type = New Telerik.Reporting.TextBox()
        Me.txt_customer_reference_no = New Telerik.Reporting.TextBox()
        Me.txt_customer_name = New Telerik.Reporting.TextBox()
        Me.txt_customer_address = New Telerik.Reporting.TextBox()
        Me.txt_customer_taxid = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.txt_pipe_name = New Telerik.Reporting.TextBox()
        Me.txt_quantity = New Telerik.Reporting.TextBox()
        Me.txt_weight_actual_kg = New Telerik.Reporting.TextBox()
        Me.txt_unit_price = New Telerik.Reporting.TextBox()
        Me.txt_total_amount = New Telerik.Reporting.TextBox()
        Me.txt_pipe_grade = New Telerik.Reporting.TextBox()
        Me.SqlDataSource2 = New Telerik.Reporting.SqlDataSource()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txt_total_price = New Telerik.Reporting.TextBox()
        Me.txt_vat_amount = New Telerik.Reporting.TextBox()
        Me.txt_grand_total = New Telerik.Reporting.TextBox()
        Me.txt_grand_total_text_thai = New Telerik.Reporting.TextBox()
        Me.txt_vat_percent = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txt_customer_branch = New Telerik.Reporting.TextBox()
        Me.txt_customer_address2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txt_iv_number
        '
        Me.txt_iv_number.CanGrow = True
        Me.txt_iv_number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.64R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_iv_number.Name = "txt_iv_number"
        Me.txt_iv_number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_iv_number.Style.Font.Bold = True
        Me.txt_iv_number.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_iv_number.StyleName = "Data"
        Me.txt_iv_number.Value = "= Fields.iv_number"
        '
        'txt_iv_date
        '
        Me.txt_iv_date.CanGrow = True
        Me.txt_iv_date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.64R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txt_iv_date.Name = "txt_iv_date"
        Me.txt_iv_date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_iv_date.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_iv_date.StyleName = "Data"
        Me.txt_iv_date.Value = "= Fields.iv_date_th"
        '
        'txt_payment_type
        '
        Me.txt_payment_type.CanGrow = True
        Me.txt_payment_type.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.64R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txt_payment_type.Name = "txt_payment_type"
        Me.txt_payment_type.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_payment_type.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_payment_type.StyleName = "Data"
        Me.txt_payment_type.Value = "= Fields.payment_type_display"
        '
        'txt_customer_reference_no
        '
        Me.txt_customer_reference_no.CanGrow = True
        Me.txt_customer_reference_no.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.641R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txt_customer_reference_no.Name = "txt_customer_reference_no"
        Me.txt_customer_reference_no.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_reference_no.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_reference_no.StyleName = "Data"
        Me.txt_customer_reference_no.Value = "= Fields.customer_reference_no"
        '
        'txt_customer_name
        '
        Me.txt_customer_name.CanGrow = True
        Me.txt_customer_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txt_customer_name.Name = "txt_customer_name"
        Me.txt_customer_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_name.StyleName = "Data"
        Me.txt_customer_name.Value = "= Fields.customer_name"
        '
        'txt_customer_address
        '
        Me.txt_customer_address.CanGrow = True
        Me.txt_customer_address.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txt_customer_address.Name = "txt_customer_address"
        Me.txt_customer_address.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_address.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_address.StyleName = "Data"
        Me.txt_customer_address.Value = "= Fields.customer_address"
        '
        'txt_customer_taxid
        '
        Me.txt_customer_taxid.CanGrow = True
        Me.txt_customer_taxid.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
        Me.txt_customer_taxid.Name = "txt_customer_taxid"
        Me.txt_customer_taxid.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_taxid.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_taxid.StyleName = "Data"
        Me.txt_customer_taxid.Value = "= 'เลขประจำตัวผู้เสียภาษี '+Fields.customer_taxid"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.496R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.784R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.555R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.438R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.337R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.337R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.txt_pipe_name)
        Me.Table1.Body.SetCellContent(0, 2, Me.txt_quantity)
        Me.Table1.Body.SetCellContent(0, 3, Me.txt_weight_actual_kg)
        Me.Table1.Body.SetCellContent(0, 4, Me.txt_unit_price)
        Me.Table1.Body.SetCellContent(0, 5, Me.txt_total_amount)
        Me.Table1.Body.SetCellContent(0, 0, Me.txt_pipe_grade)
        tableGroup3.Name = "group3"
        tableGroup4.Name = "tableGroup1"
        tableGroup5.Name = "tableGroup2"
        tableGroup2.Name = "group"
        tableGroup6.Name = "group1"
        tableGroup7.Name = "group2"
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(tableGroup4)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup6)
        Me.Table1.ColumnGroups.Add(tableGroup7)
        Me.Table1.DataSource = Me.SqlDataSource2
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_pipe_grade, Me.txt_pipe_name, Me.txt_quantity, Me.txt_weight_actual_kg, Me.txt_unit_price, Me.txt_total_amount})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup1.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup1)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.947R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        '
        'txt_pipe_name
        '
        Me.txt_pipe_name.Name = "txt_pipe_name"
        Me.txt_pipe_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.784R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_pipe_name.Style.Font.Name = "Tahoma"
        Me.txt_pipe_name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pipe_name.Value = "= Fields.item_display_name"
        '
        'txt_quantity
        '
        Me.txt_quantity.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_quantity.Format = "{0:N0}"
        Me.txt_quantity.Name = "txt_quantity"
        Me.txt_quantity.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.555R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_quantity.Style.Font.Name = "Tahoma"
        Me.txt_quantity.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_quantity.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_quantity.Value = "= Fields.quantity"
        '
        'txt_weight_actual_kg
        '
        Me.txt_weight_actual_kg.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_weight_actual_kg.Format = "{0:N2}"
        Me.txt_weight_actual_kg.Name = "txt_weight_actual_kg"
        Me.txt_weight_actual_kg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.438R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_weight_actual_kg.Style.Font.Name = "Tahoma"
        Me.txt_weight_actual_kg.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_weight_actual_kg.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_weight_actual_kg.StyleName = ""
        Me.txt_weight_actual_kg.Value = "= Fields.weight_actual_kg"
        '
        'txt_unit_price
        '
        Me.txt_unit_price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_unit_price.Format = "{0:N2}"
        Me.txt_unit_price.Name = "txt_unit_price"
        Me.txt_unit_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.337R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_unit_price.Style.Font.Name = "Tahoma"
        Me.txt_unit_price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_unit_price.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_unit_price.StyleName = ""
        Me.txt_unit_price.Value = "= Fields.unit_price"
        '
        'txt_total_amount
        '
        Me.txt_total_amount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_amount.Format = "{0:N2}"
        Me.txt_total_amount.Name = "txt_total_amount"
        Me.txt_total_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.337R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_total_amount.Style.Font.Name = "Tahoma"
        Me.txt_total_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_total_amount.StyleName = ""
        Me.txt_total_amount.Value = "= Fields.total_amount"
        '
        'txt_pipe_grade
        '
        Me.txt_pipe_grade.Name = "txt_pipe_grade"
        Me.txt_pipe_grade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.496R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_pipe_grade.Style.Font.Name = "Tahoma"
        Me.txt_pipe_grade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pipe_grade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pipe_grade.StyleName = ""
        Me.txt_pipe_grade.Value = "= Fields.item_pipe_grade"
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Me.SqlDataSource2.SelectCommand = resources.GetString("SqlDataSource2.SelectCommand")
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(8.1R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_total_price, Me.txt_vat_amount, Me.txt_grand_total, Me.txt_grand_total_text_thai, Me.txt_vat_percent})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txt_total_price
        '
        Me.txt_total_price.CanGrow = True
        Me.txt_total_price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_price.Format = "{0:N2}"
        Me.txt_total_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_total_price.Name = "txt_total_price"
        Me.txt_total_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.515R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_total_price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_total_price.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_total_price.StyleName = "Data"
        Me.txt_total_price.Value = "= Fields.amount_after_discount"
        '
        'txt_vat_amount
        '
        Me.txt_vat_amount.CanGrow = True
        Me.txt_vat_amount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_vat_amount.Format = "{0:N2}"
        Me.txt_vat_amount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txt_vat_amount.Name = "txt_vat_amount"
        Me.txt_vat_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.915R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_vat_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_vat_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vat_amount.StyleName = "Data"
        Me.txt_vat_amount.Value = "= Fields.vat_amount"
        '
        'txt_grand_total
        '
        Me.txt_grand_total.CanGrow = True
        Me.txt_grand_total.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_grand_total.Format = "{0:N2}"
        Me.txt_grand_total.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.4R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_grand_total.Name = "txt_grand_total"
        Me.txt_grand_total.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.515R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_grand_total.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_grand_total.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_grand_total.StyleName = "Data"
        Me.txt_grand_total.Value = "= Fields.net_total"
        '
        'txt_grand_total_text_thai
        '
        Me.txt_grand_total_text_thai.CanGrow = True
        Me.txt_grand_total_text_thai.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_grand_total_text_thai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_grand_total_text_thai.Name = "txt_grand_total_text_thai"
        Me.txt_grand_total_text_thai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11R), Telerik.Reporting.Drawing.Unit.Cm(0.618R))
        Me.txt_grand_total_text_thai.Style.Font.Name = "Tahoma"
        Me.txt_grand_total_text_thai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_grand_total_text_thai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_grand_total_text_thai.StyleName = "Data"
        Me.txt_grand_total_text_thai.Value = ""
        '
        'txt_vat_percent
        '
        Me.txt_vat_percent.CanGrow = True
        Me.txt_vat_percent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.6R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txt_vat_percent.Name = "txt_vat_percent"
        Me.txt_vat_percent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_vat_percent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_vat_percent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vat_percent.StyleName = "Data"
        Me.txt_vat_percent.Value = "= Fields.vat_percent +'%'"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.3R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_customer_reference_no, Me.txt_iv_date, Me.txt_payment_type, Me.txt_iv_number, Me.txt_customer_name, Me.txt_customer_address, Me.txt_customer_taxid, Me.txt_customer_branch, Me.txt_customer_address2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txt_customer_branch
        '
        Me.txt_customer_branch.CanGrow = True
        Me.txt_customer_branch.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txt_customer_branch.Name = "txt_customer_branch"
        Me.txt_customer_branch.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_branch.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_branch.StyleName = "Data"
        Me.txt_customer_branch.Value = "= '('+ Fields.customer_branch+')'"
        '
        'txt_customer_address2
        '
        Me.txt_customer_address2.CanGrow = True
        Me.txt_customer_address2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txt_customer_address2.Name = "txt_customer_address2"
        Me.txt_customer_address2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_address2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_address2.StyleName = "Data"
        Me.txt_customer_address2.Value = "= Fields.customer_address2"
        '
        'Print_preview_Invoice
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Print_preview_Invoice"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' This section is only 0.2 cm and empty, so the customer block prints once, in
    ''' ReportHeaderSection1, rather than on every page.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Page footers repeat on every page, so the totals appear on each page of a multi-page
    ''' invoice.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txt_customer_address As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_iv_number As Telerik.Reporting.TextBox
    Friend WithEvents txt_iv_date As Telerik.Reporting.TextBox
    Friend WithEvents txt_payment_type As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_reference_no As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_taxid As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its columns hold grade, name, quantity, weight, unit price and total. Their widths (3.496 +
    ''' 7.784 + 1.555 + 2.438 + 2.337 + 2.337) add up to 19.947 cm, which fits inside the 20 cm
    ''' report width.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents txt_pipe_name As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Format N0 with the "en" culture shows 1500 as "1,500".
    ''' </summary>
    Friend WithEvents txt_quantity As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Amounts use the "en" culture, so N2 gives "1,234.50" for 1234.5 whatever the machine culture
    ''' is.
    ''' </summary>
    Friend WithEvents txt_weight_actual_kg As Telerik.Reporting.TextBox
    Friend WithEvents txt_unit_price As Telerik.Reporting.TextBox
    Friend WithEvents txt_total_amount As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the report's own DataSource, so the header and footer fields (number, customer,
    ''' totals, VAT) read from its query.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Only Table1 uses this source, giving one row per line item.
    ''' </summary>
    Friend WithEvents SqlDataSource2 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' This box shows the query's amount_after_discount field directly; it does not sum the rows of
    ''' Table1.
    ''' </summary>
    Friend WithEvents txt_total_price As Telerik.Reporting.TextBox
    Friend WithEvents txt_vat_amount As Telerik.Reporting.TextBox
    Friend WithEvents txt_grand_total As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txt_grand_total_text_thai As Telerik.Reporting.TextBox
    Friend WithEvents txt_pipe_grade As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_branch As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_address2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The expression appends a percent sign to the value, so a rate of 7 prints as "7%".
    ''' </summary>
    Friend WithEvents txt_vat_percent As Telerik.Reporting.TextBox
End Class
