''' <summary>
''' Previews barcode sticker sheets for products, packages and customers in a report viewer. Each
''' button handler reads the ID typed in Txt_Prd_ID and checks its length against the limit for the
''' chosen paper size. It then builds a query that repeats the same SELECT once per requested
''' sticker and binds it, through a Telerik SqlDataSource, to the report class for that paper
''' layout. The product and package handlers share Comb_Pag, Numeric_Amount and Chk_Show_Price, and
''' filter by the shop ID shown on Frm_main; the customer handler uses Combo_Pag2 and
''' Numeric_Amount2. The Load handler fills both combo boxes with the exact texts the handlers
''' compare against.
''' </summary>
Public Class frm_Product_PrintBarcode


    ''' <summary>
    ''' Previews product barcode stickers. The chosen paper text decides three things: the longest
    ''' product ID allowed, which report class lays out the sheet, and how many price columns can be
    ''' hidden. An ID that is too long, or no paper choice, shows a message and returns before any
    ''' query is built or the viewer is touched.
    ''' </summary>
    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Show_Barcode1.Click
        Cursor.Current = Cursors.WaitCursor
        ' The length of the typed ID is compared with a limit per paper size. The check is a
        ' strict greater-than, so an ID of exactly 9 characters passes the 9-character limit.
        Dim xchk = Txt_Prd_ID.TextLength
        ' Branches match the combo text exactly, so the literals here must stay identical to the
        ' items added in the Load handler; a text that matches no branch falls through to the
        ' choose-a-paper message.
        If Comb_Pag.Text = "A9 19x50 มม. 3 แถว" Then
            If xchk > 9 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A9 19x50 มม. 3 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 9 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            ' One SELECT yields one sticker row when the product exists in the current shop. The
            ' loop appends Numeric_Amount minus one copies joined by UNION ALL, which keeps
            ' duplicate rows. For example, an amount of 3 runs i = 1 to 2, so the query has three
            ' SELECTs and returns three identical rows. An amount of 1 or less skips the loop and
            ' leaves a single SELECT. If no product matches, every part is empty and the report
            ' has no rows.
            sql = "SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            Next
            Dim report As New Report_Barcode_Code128_A9()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            ' Only two parameters are registered, and every repeated SELECT refers to the same
            ' @Shop_ID and @Prd_ID names. The one pair of values therefore serves the whole UNION
            ' however many copies it has. The shop comes from the status label on the main form,
            ' so only products of the shop shown there are found.
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@Prd_ID", DbType.String, Txt_Prd_ID.Text)
            ' The connection string is chosen from a user setting: Cn_Report when the setting is
            ' empty, Cn_Report2 otherwise. The same query text is used on either connection.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            ' With the price box unchecked, the price caption, price value and currency text boxes
            ' are hidden for each of the layout's label columns. The report then prints only
            ' barcode data; the query still reads Prd_Sale either way.
            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
            End If

            ' The data source must be attached before the report is handed to the viewer, because
            ' RefreshReport renders immediately from what the report holds at that moment.
            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Comb_Pag.Text = "A5 13x38 มม. 4 แถว" Then
            ' The A5 13x38 sheet has the tightest limit of the product layouts, accepting IDs of
            ' at most 4 characters.
            If xchk > 4 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A5 13x38 มม. 4 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 4 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            Next
            Dim report As New Report_Barcode_Code128_A5()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@Prd_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
            End If

            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Comb_Pag.Text = "A4 13x38 มม. 4 แถว" Then
            ' The A4 13x38 sheet accepts up to 9 characters, more than the A5 sheet of the same
            ' sticker size.
            If xchk > 9 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 13x38 มม. 4 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 9 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            Next
            ' This layout has a fourth column of price fields, so the hiding block below turns off
            ' four sets instead of three.
            Dim report As New Report_Barcode_Code128_A4_4Prd()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@Prd_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
                report.Txt_ราคา4.Visible = False
                report.Txt_Price_Sale4.Visible = False
                report.Txt_บาท4.Visible = False
            End If
            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Comb_Pag.Text = "A4 19x50 มม. 3 แถว" Then
            ' The A4 19x50 sheet has the widest product limit, 13 characters.
            If xchk > 13 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 19x50 มม. 3 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 13 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            Next
            Dim report As New Report_Barcode_Code128_A4_3Prd()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@Prd_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If

            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
            End If

            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        Else
            ' Reached when the combo still shows the "-" placeholder selected at load, or any text
            ' not listed above. The wait cursor set at the top is not reset before leaving on this
            ' path.
            M_cn.msg_confirm("กรุณาเลือกขนาดของกระดาษสติ๊กเกอร์ !", "แจ้งเตือน")
            Comb_Pag.Focus()
            Exit Sub
        End If

        ' Restores the normal cursor after a successful preview. The early Exit Sub paths above
        ' return before reaching this line.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Both combo lists are rebuilt from scratch, so repeated loads do not duplicate entries. The
    ''' strings added here are the keys the button handlers test, and any change must be mirrored in
    ''' those handlers.
    ''' </summary>
    Private Sub frm_Product_PrintBarcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Comb_Pag.Items.Clear()
        Comb_Pag.Items.Add("-")
        Comb_Pag.Items.Add("A4 13x38 มม. 4 แถว")
        Comb_Pag.Items.Add("A4 19x50 มม. 3 แถว")
        Comb_Pag.Items.Add("A5 13x38 มม. 4 แถว")
        Comb_Pag.Items.Add("A9 19x50 มม. 3 แถว")
        ' Index 0 is the "-" placeholder, which matches no branch. Pressing a preview button
        ' before choosing a size therefore only shows the choose-paper message.
        Comb_Pag.SelectedIndex = 0

        ' Customer sheets use a separate list. It includes cut-it-yourself A4 layouts with one,
        ' two or three columns, which differ only in how many columns of the customer report stay
        ' visible.
        Combo_Pag2.Items.Clear()
        Combo_Pag2.Items.Add("-")
        Combo_Pag2.Items.Add("A4 19x50 มม. 3 แถว")
        Combo_Pag2.Items.Add("A4 ตัดเอง 1 แถว")
        Combo_Pag2.Items.Add("A4 ตัดเอง 2 แถว")
        Combo_Pag2.Items.Add("A4 ตัดเอง 3 แถว")
        Combo_Pag2.SelectedIndex = 0



    End Sub

    ''' <summary>
    ''' On closing, the viewer is refreshed and both group panels and the package button are hidden,
    ''' so these controls start hidden the next time the form is shown.
    ''' </summary>
    Private Sub frm_Product_PrintBarcode_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ReportViewer1.RefreshReport()
        GroupControl1.Visible = False
        btn_Show_BarcodePK.Visible = False
        GroupControl2.Visible = False
    End Sub

    ''' <summary>
    ''' Previews customer barcode stickers. The ID typed in the product ID box is treated as a
    ''' customer ID, and the number of copies comes from Numeric_Amount2. Unlike the product and
    ''' package handlers, it sets no wait cursor, and every branch uses the same customer report
    ''' class.
    ''' </summary>
    Private Sub btn_Show_Barcode2_Click(sender As Object, e As EventArgs) Handles btn_Show_Barcode2.Click
        Dim xchk = Txt_Prd_ID.TextLength
        If Combo_Pag2.Text = "A4 ตัดเอง 3 แถว" Then
            ' The cut-it-yourself layouts allow IDs of up to 15 characters; the 19x50 sticker
            ' branch below allows 13.
            If xchk > 15 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 ตัดเอง 3 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 15 ตัวอักษร !", "แจ้งเตือน")
                Combo_Pag2.Focus()
                Exit Sub
            End If
            Dim sql As String
            ' The customer query has no shop filter; it matches on Cus_ID alone. It is repeated
            ' with UNION ALL in the same way as the product query, giving one row per requested
            ' copy.
            sql = "SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            For i = 1 To Int32.Parse(Numeric_Amount2.Value) - 1
                sql &= " UNION ALL SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            Next
            Dim report As New Report_Barcode_Code128_A4_Cus()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            ' A single @Cus_ID parameter, taken from the shared ID text box, serves every repeated
            ' SELECT.
            dataSource.Parameters.Add("@Cus_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Combo_Pag2.Text = "A4 19x50 มม. 3 แถว" Then
            If xchk > 13 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 19x50 มม. 3 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 13 ตัวอักษร !", "แจ้งเตือน")
                Combo_Pag2.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            For i = 1 To Int32.Parse(Numeric_Amount2.Value) - 1
                sql &= " UNION ALL SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            Next
            ' The 19x50 mm sticker sheet prints on the same layout as the cut-it-yourself sheets.
            Dim report As New Report_Barcode_Code128_A4_Cus()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Cus_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If

            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Combo_Pag2.Text = "A4 ตัดเอง 1 แถว" Then
            If xchk > 15 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 ตัดเอง 3 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 15 ตัวอักษร !", "แจ้งเตือน")
                Combo_Pag2.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            For i = 1 To Int32.Parse(Numeric_Amount2.Value) - 1
                sql &= " UNION ALL SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            Next
            Dim report As New Report_Barcode_Code128_A4_Cus()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Cus_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            ' The one-column sheet keeps only the first column of the shared customer report,
            ' hiding the name, barcode and ID fields of columns 2 and 3.
            report.Txt_Name2.Visible = False
            report.Barcode2.Visible = False
            report.Txt_Cus_ID2.Visible = False
            report.Txt_Name3.Visible = False
            report.Barcode3.Visible = False
            report.Txt_Cus_ID3.Visible = False
            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Combo_Pag2.Text = "A4 ตัดเอง 2 แถว" Then
            If xchk > 15 Then
                M_cn.msg_confirm("หมายเลขสินค้ามีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 ตัดเอง 3 แถว จำนวนหมายเลขสินค้าไม่ควรเกิน 15 ตัวอักษร !", "แจ้งเตือน")
                Combo_Pag2.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            For i = 1 To Int32.Parse(Numeric_Amount2.Value) - 1
                sql &= " UNION ALL SELECT Cus_ID, Cus_Name_Last FROM tb_Customer Where Cus_ID=@Cus_ID"
            Next
            Dim report As New Report_Barcode_Code128_A4_Cus()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Cus_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            ' The two-column sheet hides only the third column's name, barcode and ID fields.
            ' Columns 1 and 2 stay as designed.
            report.Txt_Name3.Visible = False
            report.Barcode3.Visible = False
            report.Txt_Cus_ID3.Visible = False
            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        Else
            ' Covers the "-" placeholder and any unlisted text; focus returns to the customer
            ' paper combo rather than the product one.
            M_cn.msg_confirm("กรุณาเลือกขนาดของกระดาษสติ๊กเกอร์ !", "แจ้งเตือน")
            Combo_Pag2.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Previews package barcodes, using the same paper list, amount control, length limits and
    ''' price checkbox as the product handler. It queries tb_Package by PK_ID within the current
    ''' shop, and each paper size has its own package report class.
    ''' </summary>
    Private Sub btn_Show_BarcodePK_Click(sender As Object, e As EventArgs) Handles btn_Show_BarcodePK.Click
        Cursor.Current = Cursors.WaitCursor
        Dim xchk = Txt_Prd_ID.TextLength
        If Comb_Pag.Text = "A9 19x50 มม. 3 แถว" Then
            If xchk > 9 Then
                M_cn.msg_confirm("หมายเลขแพ็คเกจมีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A9 19x50 มม. 3 แถว จำนวนหมายเลขแพ็คเกจไม่ควรเกิน 9 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            ' The A9 branch selects every column of tb_Package, while the other paper sizes select
            ' only the ID, name and total sale columns. Each report class receives the column set
            ' its own branch builds.
            sql = "SELECT * FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT * FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            Next
            Dim report As New Report_Barcode_Code128_A9_PK()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@PK_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            ' Hides three sets of price fields when prices are not wanted, as in the product A9
            ' branch.
            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
            End If

            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Comb_Pag.Text = "A5 13x38 มม. 4 แถว" Then
            If xchk > 4 Then
                M_cn.msg_confirm("หมายเลขแพ็คเกจมีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A5 13x38 มม. 4 แถว จำนวนหมายเลขแพ็คเกจไม่ควรเกิน 4 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            ' The package query is repeated once per requested sticker with UNION ALL. For
            ' example, an amount of 2 gives two SELECTs and two identical package rows.
            sql = "SELECT PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            Next
            Dim report As New Report_Barcode_Code128_A5_PK()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@PK_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If
            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
            End If
            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Comb_Pag.Text = "A4 13x38 มม. 4 แถว" Then
            If xchk > 9 Then
                M_cn.msg_confirm("หมายเลขแพ็คเกจมีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 13x38 มม. 4 แถว จำนวนหมายเลขแพ็คเกจไม่ควรเกิน 9 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            Next
            ' The four-column package layout needs a fourth set of price fields hidden, as in the
            ' matching product branch.
            Dim report As New Report_Barcode_Code128_A4_4PK()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@PK_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If

            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
                report.Txt_ราคา4.Visible = False
                report.Txt_Price_Sale4.Visible = False
                report.Txt_บาท4.Visible = False
            End If

            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        ElseIf Comb_Pag.Text = "A4 19x50 มม. 3 แถว" Then
            ' The A4 19x50 package sheet accepts IDs of up to 13 characters, the same as the
            ' product sheet of that size.
            If xchk > 13 Then
                M_cn.msg_confirm("หมายเลขแพ็คเกจมีความยาวเกิน " & vbNewLine & "กระดาษ ขนาด A4 19x50 มม. 3 แถว จำนวนหมายเลขแพ็คเกจไม่ควรเกิน 13 ตัวอักษร !", "แจ้งเตือน")
                Comb_Pag.Focus()
                Exit Sub
            End If
            Dim sql As String
            sql = "SELECT PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            For i = 1 To Int32.Parse(Numeric_Amount.Value) - 1
                sql &= " UNION ALL SELECT PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=@Shop_ID AND PK_ID=@PK_ID"
            Next
            Dim report As New Report_Barcode_Code128_A4_3PK()
            Dim dataSource As New Telerik.Reporting.SqlDataSource()
            dataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            dataSource.Parameters.Add("@PK_ID", DbType.String, Txt_Prd_ID.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = sql
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = sql
            End If

            If Chk_Show_Price.Checked = False Then
                report.Txt_ราคา.Visible = False
                report.Txt_Price_Sale.Visible = False
                report.Txt_บาท.Visible = False
                report.Txt_ราคา2.Visible = False
                report.Txt_Price_Sale2.Visible = False
                report.Txt_บาท2.Visible = False
                report.Txt_ราคา3.Visible = False
                report.Txt_Price_Sale3.Visible = False
                report.Txt_บาท3.Visible = False
            End If

            report.DataSource = dataSource
            ReportViewer1.ReportSource = report
            ReportViewer1.RefreshReport()
        Else
            ' Shown when no listed paper size is chosen. Returning here leaves the viewer showing
            ' whatever report it had before.
            M_cn.msg_confirm("กรุณาเลือกขนาดของกระดาษสติ๊กเกอร์ !", "แจ้งเตือน")
            Comb_Pag.Focus()
            Exit Sub
        End If

        ' Resets the cursor only after a preview has been built; the validation exits above skip
        ' this line.
        Cursor.Current = Cursors.Default
    End Sub
End Class
