' Lays out an A4 receipt whose header fields (customer, receipt number, date, payment type) come
' from the report-level SqlDataSource1, while Table1 in the detail section lists invoice rows from
' SqlDataSource2. Both queries load from the resource file under one connection-string setting
' name.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' The report binds to SqlDataSource1 and its detail section holds Table1, so that query must
''' return one row; each extra row repeats the invoice table.
''' </summary>
Public Class Print_preview_Receipet
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    '''Required method for Telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_preview_Receipet))
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txt_grand_total_amount = New Telerik.Reporting.TextBox()
        Me.txt_grand_total_text_thai = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txt_receipt_date = New Telerik.Reporting.TextBox()
        Me.txt_payment_method = New Telerik.Reporting.TextBox()
        Me.txt_receipt_number = New Telerik.Reporting.TextBox()
        Me.txt_customer_name = New Telerik.Reporting.TextBox()
        Me.txt_customer_address = New Telerik.Reporting.TextBox()
        Me.txt_customer_taxid = New Telerik.Reporting.TextBox()
        Me.txt_customer_branch = New Telerik.Reporting.TextBox()
        Me.txt_customer_address2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.txt_Rownumber = New Telerik.Reporting.TextBox()
        Me.txt_iv_number = New Telerik.Reporting.TextBox()
        Me.txt_iv_date = New Telerik.Reporting.TextBox()
        Me.txt_total_amount = New Telerik.Reporting.TextBox()
        Me.SqlDataSource2 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(8.6R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_grand_total_amount, Me.txt_grand_total_text_thai})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txt_grand_total_amount
        '
        Me.txt_grand_total_amount.CanGrow = True
        Me.txt_grand_total_amount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_grand_total_amount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.214R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txt_grand_total_amount.Name = "txt_grand_total_amount"
        Me.txt_grand_total_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.786R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_grand_total_amount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_grand_total_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_grand_total_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_grand_total_amount.StyleName = "Data"
        Me.txt_grand_total_amount.Value = "0.00"
        '
        'txt_grand_total_text_thai
        '
        Me.txt_grand_total_text_thai.CanGrow = True
        Me.txt_grand_total_text_thai.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_grand_total_text_thai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txt_grand_total_text_thai.Name = "txt_grand_total_text_thai"
        Me.txt_grand_total_text_thai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_grand_total_text_thai.Style.Font.Name = "Tahoma"
        Me.txt_grand_total_text_thai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_grand_total_text_thai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_grand_total_text_thai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_grand_total_text_thai.StyleName = "Data"
        Me.txt_grand_total_text_thai.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.2R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_receipt_date, Me.txt_payment_method, Me.txt_receipt_number, Me.txt_customer_name, Me.txt_customer_address, Me.txt_customer_taxid, Me.txt_customer_branch, Me.txt_customer_address2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txt_receipt_date
        '
        Me.txt_receipt_date.CanGrow = True
        Me.txt_receipt_date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txt_receipt_date.Name = "txt_receipt_date"
        Me.txt_receipt_date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.015R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_receipt_date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_receipt_date.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_receipt_date.StyleName = "Data"
        Me.txt_receipt_date.Value = "= Fields.receipt_date_th"
        '
        'txt_payment_method
        '
        Me.txt_payment_method.CanGrow = True
        Me.txt_payment_method.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_payment_method.Name = "txt_payment_method"
        Me.txt_payment_method.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.015R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_payment_method.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_payment_method.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_payment_method.StyleName = "Data"
        Me.txt_payment_method.Value = "= Fields.payment_type_display"
        '
        'txt_receipt_number
        '
        Me.txt_receipt_number.CanGrow = True
        Me.txt_receipt_number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_receipt_number.Name = "txt_receipt_number"
        Me.txt_receipt_number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.015R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_receipt_number.Style.Font.Bold = True
        Me.txt_receipt_number.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_receipt_number.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_receipt_number.StyleName = "Data"
        Me.txt_receipt_number.Value = "= Fields.receipt_number"
        '
        'txt_customer_name
        '
        Me.txt_customer_name.CanGrow = True
        Me.txt_customer_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_customer_name.Name = "txt_customer_name"
        Me.txt_customer_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_customer_name.StyleName = "Data"
        Me.txt_customer_name.Value = "= Fields.customer_name"
        '
        'txt_customer_address
        '
        Me.txt_customer_address.CanGrow = True
        Me.txt_customer_address.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txt_customer_address.Name = "txt_customer_address"
        Me.txt_customer_address.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_address.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_customer_address.StyleName = "Data"
        Me.txt_customer_address.Value = "= Fields.customer_address"
        '
        'txt_customer_taxid
        '
        Me.txt_customer_taxid.CanGrow = True
        Me.txt_customer_taxid.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.999R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txt_customer_taxid.Name = "txt_customer_taxid"
        Me.txt_customer_taxid.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.001R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_taxid.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_customer_taxid.StyleName = "Data"
        Me.txt_customer_taxid.Value = "= 'เลขประจำตัวผู้เสียภาษี '+Fields.customer_taxid"
        '
        'txt_customer_branch
        '
        Me.txt_customer_branch.CanGrow = True
        Me.txt_customer_branch.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_branch.Name = "txt_customer_branch"
        Me.txt_customer_branch.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_branch.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_branch.StyleName = "Data"
        Me.txt_customer_branch.Value = "= '('+ Fields.customer_branch+')'"
        '
        'txt_customer_address2
        '
        Me.txt_customer_address2.CanGrow = True
        Me.txt_customer_address2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_customer_address2.Name = "txt_customer_address2"
        Me.txt_customer_address2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_customer_address2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_customer_address2.StyleName = "Data"
        Me.txt_customer_address2.Value = "= Fields.customer_address2"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.901R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.478R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.756R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.786R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.txt_Rownumber)
        Me.Table1.Body.SetCellContent(0, 1, Me.txt_iv_number)
        Me.Table1.Body.SetCellContent(0, 2, Me.txt_iv_date)
        Me.Table1.Body.SetCellContent(0, 3, Me.txt_total_amount)
        TableGroup1.Name = "tableGroup"
        TableGroup2.Name = "tableGroup1"
        TableGroup3.Name = "tableGroup2"
        TableGroup4.Name = "group2"
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.DataSource = Me.SqlDataSource2
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Rownumber, Me.txt_iv_number, Me.txt_iv_date, Me.txt_total_amount})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup5.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup5)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.921R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        '
        'txt_Rownumber
        '
        Me.txt_Rownumber.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_Rownumber.Name = "txt_Rownumber"
        Me.txt_Rownumber.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.901R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Rownumber.Style.Font.Name = "Tahoma"
        Me.txt_Rownumber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Rownumber.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Rownumber.Value = "= RowNumber()"
        '
        'txt_iv_number
        '
        Me.txt_iv_number.Name = "txt_iv_number"
        Me.txt_iv_number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.478R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_iv_number.Style.Font.Name = "Tahoma"
        Me.txt_iv_number.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_iv_number.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_iv_number.Value = "= Fields.iv_number"
        '
        'txt_iv_date
        '
        Me.txt_iv_date.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_iv_date.Format = "{0:N0}"
        Me.txt_iv_date.Name = "txt_iv_date"
        Me.txt_iv_date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.756R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_iv_date.Style.Font.Name = "Tahoma"
        Me.txt_iv_date.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_iv_date.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_iv_date.Value = "= Fields.iv_date_th"
        '
        'txt_total_amount
        '
        Me.txt_total_amount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_total_amount.Format = "{0:N2}"
        Me.txt_total_amount.Name = "txt_total_amount"
        Me.txt_total_amount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.786R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_total_amount.Style.Font.Name = "Tahoma"
        Me.txt_total_amount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_total_amount.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_total_amount.StyleName = ""
        Me.txt_total_amount.Value = "= Fields.net_total"
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseSteel"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Me.SqlDataSource2.SelectCommand = resources.GetString("SqlDataSource2.SelectCommand")
        '
        'Print_preview_Receipet
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.detail})
        Me.Name = "Print_preview_Receipet"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Bold = True
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        StyleRule3.Style.Color = System.Drawing.Color.Black
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule5.Style.Font.Name = "Tahoma"
        StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4, StyleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txt_receipt_date As Telerik.Reporting.TextBox
    Friend WithEvents txt_payment_method As Telerik.Reporting.TextBox
    Friend WithEvents txt_receipt_number As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_address As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prefixes a fixed Thai label to customer_taxid with '+', placed 2.0 cm below the top of the
    ''' header.
    ''' </summary>
    Friend WithEvents txt_customer_taxid As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to no field: shows "0.00" and blank unless Value is set from outside.
    ''' </summary>
    Friend WithEvents txt_grand_total_amount As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unbound and blank by default, like the amount box beside it.
    ''' </summary>
    Friend WithEvents txt_grand_total_text_thai As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    ''' <summary>
    ''' Numbers each invoice row from 1 in the order SqlDataSource2 returns them.
    ''' </summary>
    Friend WithEvents txt_Rownumber As Telerik.Reporting.TextBox
    Friend WithEvents txt_iv_number As Telerik.Reporting.TextBox
    Friend WithEvents txt_iv_date As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Formats net_total with N2 under the en culture, so 1234.5 prints as 1,234.50.
    ''' </summary>
    Friend WithEvents txt_total_amount As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Feeds only Table1's invoice rows; its query lives in the resource file.
    ''' </summary>
    Friend WithEvents SqlDataSource2 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Wraps the branch in parentheses, so a branch of 00000 prints as (00000).
    ''' </summary>
    Friend WithEvents txt_customer_branch As Telerik.Reporting.TextBox
    Friend WithEvents txt_customer_address2 As Telerik.Reporting.TextBox
End Class
