' Shows a searchable grid of dealers (suppliers), with each dealer's credit limit, unpaid invoice
' total and remaining credit, plus a shaded total row at the bottom. Search_Data builds one SQL
' query from the search box and the group combo box, then fills the grid from the result. Clicking
' a row stores its ID and name in DL_ID and DL_Name. A context menu, gated by permissions, then
' uses those two fields to open the edit dialog or to delete the dealer. Each cmd_ helper is
' called right after Sql is assigned, so that assignment is how each query reaches it. The print
' button rebuilds the same query and hands it to a Telerik report.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

Public Class frm_Dealer_List

    ''' <summary>
    ''' Set by DataGridView1_CellClick and read by Get_Open_From and Btn_Delete_Click. The context
    ''' menu only opens after a click on a row whose ID cell is filled, so those actions see the
    ''' last clicked dealer.
    ''' </summary>
    Dim DL_ID As String
    Dim DL_Name As String

    Private Sub frm_Dealer_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Cleared first so that loading the form again does not list the groups twice. The
        ' all-groups entry is added after the database groups and selected, so the first
        ' Search_Data call applies no group filter.
        Combo_Group_DL.Items.Clear()
        Sql = "select Distinct DL_Group from TB_Dealer Order by DL_Group ASC"
        Call cmd_excuteComboBoxAndListBox(Combo_Group_DL)
        With Combo_Group_DL
            .Items.Add("ทั้งหมด")
            .Text = "ทั้งหมด"
        End With
        ' Columns 0 and 1 are frozen so that column 0 and the row-number column stay visible while
        ' the wide address column scrolls horizontally.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With

        Call Search_Data()

    End Sub

    ''' <summary>
    ''' Prepares the add/edit form for a new dealer. The group list is reloaded and preset to the
    ''' "not specified" entry before the modal dialog opens.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With frm_Dealer_ad
            Sql = "SELECT Distinct TOP(100) DL_Group FROM TB_Dealer ORDER BY DL_Group ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Group_DL)
            .Combo_Group_DL.Text = "ไม่กำหนด"
        End With
        frm_Dealer_ad.ShowDialog()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Character 13 is Enter. Setting Handled stops the text box from processing the key
        ' further, so Enter acts as a search button.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    Public Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Dim search As String
        Dim Sum_principal As Double
        Dim Sum_price As Double
        Dim Sum_DL_Spn As Double

        ' Doubling single quotes keeps the search text inside the SQL string literals. For
        ' example, O'Neil becomes O''Neil and still matches the stored O'Neil.
        search = CleanTextinput(txt_Search.Text).Replace("'", "''")

        With DataGridView1

            ' เงื่อนไขค้นหาข้อมูล พร้อม อัพเดทข้อมูลเก่า เงื่อนไขค้นหาเดิม
            Dim whereClause As String = _
                        " 
                (dl.DL_Group Like '%" & search & "%' OR 
                dl.DL_Name Like '%" & search & "%' OR 
                DL_Phone Like '%" & search & "%'  OR 
                dl.DL_ID Like '%" & search & "%')" 'เงื่อนไขค้นหา

            ' ตรวจจับการเลือก ComboBox ถ้าไม่เลือกคือทั้งหมด
            If Combo_Group_DL.Text <> "ทั้งหมด" Then

                ' The group filter is added with AND, so it narrows the text search instead of
                ' replacing it.
                Dim value1 As String = Combo_Group_DL.Text.Replace("'", "''")

                ' ถ้าเลือกหมวดหมู่ ให้ต่อเงื่อนไขหมวดหมู่
                whereClause &= " AND dl.DL_Group = '" & value1 & "'"
            End If

            ' The CTE adds up invoice totals for each supplier, using only invoices that have no
            ' matching payment header (payment_number stays NULL after the left joins). Because
            ' the grouped payment_number is always NULL, each supplier gets one row. For example,
            ' a limit of 50,000 with unpaid invoices of 12,000 and 8,000 gives total_outstanding
            ' 20,000 and credit_balance 30,000. A dealer with no unpaid invoices gets 0 from
            ' ISNULL, so credit_balance equals the limit.
            Sql = String.Format("
                WITH outstanding_balance AS (
	                SELECT 
		                iv.supplier_id,
		                SUM(ISNULL(iv.total_amount,0)) AS total_outstanding,
		                pm.payment_number
	                FROM tbl_invoice_Header_ap iv
	                LEFT JOIN tbl_payment_item pmi ON iv.invoice_id = pmi.invoice_id
	                LEFT JOIN tbl_payment_header pm ON pmi.payment_id = pm.payment_id
	                WHERE pm.payment_number IS NULL
	                GROUP BY iv.supplier_id, pm.payment_number
                )
                SELECT 
	                dl.DL_ID,
	                dl.DL_Name,
	                DL_ad1,
	                DL_ad2,
	                DL_ad3,
	                DL_ad4,
	                DL_ad5,
	                DL_ad6,
	                DL_ad7,
	                DL_Phone,
	                DL_Credit,
	                DL_CreditM, 
	                DL_BookName,
	                DL_BookNumber,
	                DL_BankName,
	                DL_Group,
	                ISNULL(total_outstanding, 0) AS total_outstanding,
	                ISNULL(DL_CreditM, 0)-ISNULL(total_outstanding, 0) AS credit_balance
                FROM TB_Dealer dl
                LEFT JOIN outstanding_balance ON dl.DL_ID = outstanding_balance.supplier_id
                WHERE {0}
                ORDER BY dl.DL_Group, dl.DL_Name ASC
                ", whereClause)

            ' ใช้ DataTable
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' อัพเดทข้อมูลลง DataGridView
            .Rows.Clear()
            ' Grid rows are added by index, in the query's group-then-name order. Cell 0 is left
            ' empty and cell 1 holds a running number starting at 1. Rows(n) exists because
            ' exactly one row is added per loop pass.
            For n As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(n).Height = 28
                .Rows(n).Cells(1).Value = n + 1
                .Rows(n).Cells(2).Value = dt.Rows(n).Item("DL_Group").ToString
                .Rows(n).Cells(3).Value = dt.Rows(n).Item("DL_ID").ToString
                .Rows(n).Cells(4).Value = dt.Rows(n).Item("DL_Name").ToString
                ' The seven address parts are joined with spaces into a single cell. Empty parts
                ' still add their separator space.
                .Rows(n).Cells(5).Value = dt.Rows(n).Item("DL_ad1").ToString & " " & dt.Rows(n).Item("DL_ad2").ToString & " " & dt.Rows(n).Item("DL_ad3").ToString & " " & dt.Rows(n).Item("DL_ad4").ToString & " " & dt.Rows(n).Item("DL_ad5").ToString & " " & dt.Rows(n).Item("DL_ad6").ToString & " " & dt.Rows(n).Item("DL_ad7").ToString
                .Rows(n).Cells(6).Value = dt.Rows(n).Item("DL_Phone").ToString
                .Rows(n).Cells(7).Value = dt.Rows(n).Item("DL_BookName").ToString
                .Rows(n).Cells(8).Value = dt.Rows(n).Item("DL_BookNumber").ToString
                .Rows(n).Cells(9).Value = dt.Rows(n).Item("DL_BankName").ToString
                .Rows(n).Cells(10).Value = dt.Rows(n).Item("DL_Credit").ToString
                ' Columns 11 to 13 hold credit limit, outstanding and remaining credit as
                ' formatted text. The total row below sums these same columns.
                .Rows(n).Cells(11).Value = SafeToDoubleString(dt.Rows(n).Item("DL_CreditM"), "#,##0.00") 'วงเงินเครดิต
                .Rows(n).Cells(12).Value = SafeToDoubleString(dt.Rows(n).Item("total_outstanding"), "#,##0.00") 'รอการชำระ
                .Rows(n).Cells(13).Value = SafeToDoubleString(dt.Rows(n).Item("credit_balance"), "#,##0.00") 'คงเหลือเครดิต

                .Rows(n).Cells(11).Style.ForeColor = Color.Blue
                .Rows(n).Cells(12).Style.ForeColor = Color.Red
                .Rows(n).Cells(13).Style.ForeColor = Color.Blue
            Next

        End With

        ' The sums are taken before the total row is appended, so only dealer rows are in the grid
        ' at that point.
        Sum_principal = Sum_Column_DataGridView(DataGridView1, 11)
        Sum_price = Sum_Column_DataGridView(DataGridView1, 12)
        Sum_DL_Spn = Sum_Column_DataGridView(DataGridView1, 13)
        Dim fm As String = "###,###,##0.00" 'ทศนิยม 2 ตำแหน่ง
        Dim sumRow As Int32
        With DataGridView1
            ' sumRow is the row count before the total row is added, which makes it the new row's
            ' index and also the number of dealers. For example, 3 dealers give sumRow = 3 and the
            ' total row at index 3.
            sumRow = .Rows.Count
            .Rows.Add(1)
            .Rows(sumRow).Height = 25
            .Rows(sumRow).Cells(10).Value = "ยอดรวม"
            .Rows(sumRow).Cells(11).Value = Format(Sum_principal, fm)
            .Rows(sumRow).Cells(12).Value = Format(Sum_price, fm)
            .Rows(sumRow).Cells(13).Value = Format(Sum_DL_Spn, fm)

            ' Starts at 1, so column 0 of the total row keeps its default background.
            For z As Integer = 1 To .Columns.Count - 1
                .Rows(sumRow).Cells(z).Style.BackColor = Color.LightGray
            Next

            .Rows(sumRow).Cells(11).Style.ForeColor = Color.Blue
            .Rows(sumRow).Cells(12).Style.ForeColor = Color.Red
            .Rows(sumRow).Cells(13).Style.ForeColor = Color.Blue
        End With

        ' Printing is enabled only when at least one dealer row was loaded. With an empty result
        ' only the total row exists and sumRow is 0.
        If sumRow > 0 Then
            Btn_Print_Report.Enabled = True
        Else
            Btn_Print_Report.Enabled = False
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clicking the total row stores Nothing from its empty ID cell, so the IsNullOrEmpty check
    ''' below keeps the menu closed for that row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then
                DL_ID = .Rows(e.RowIndex).Cells(3).Value
                DL_Name = .Rows(e.RowIndex).Cells(4).Value
            End If
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse String.IsNullOrEmpty(DL_ID) Then
            Else
                ' Only the column whose header is "..." opens the menu. It appears at the current
                ' mouse position, which is where the user clicked.
                Select Case .Columns(e.ColumnIndex).HeaderText
                    Case "..."
                        Dim position = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(position)
                End Select
            End If

        End With
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Call Get_Open_From()
    End Sub

    ''' <summary>
    ''' Fills the add/edit form with every stored field of the dealer in DL_ID, then switches it to
    ''' edit mode. The ID box is locked so the key used to find the record cannot change.
    ''' </summary>
    Private Sub Get_Open_From()
        Cursor.Current = Cursors.WaitCursor
        With frm_Dealer_ad
            Sql = "select * from TB_Dealer Where DL_ID='" & DL_ID.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            .txt_ID.Text = dt.Rows(0).Item("DL_ID").ToString
            .txt_Name_Last.Text = dt.Rows(0).Item("DL_Name").ToString
            .Txt_SmartCard_ID.Text = dt.Rows(0).Item("DL_Smart_ID").ToString
            .Txt_Add1.Text = dt.Rows(0).Item("DL_ad1").ToString
            .Txt_Add2.Text = dt.Rows(0).Item("DL_ad2").ToString
            .Txt_Add3.Text = dt.Rows(0).Item("DL_ad3").ToString
            .Txt_Add4.Text = dt.Rows(0).Item("DL_ad4").ToString
            .Txt_Add5.Text = dt.Rows(0).Item("DL_ad5").ToString
            .Txt_Add6.Text = dt.Rows(0).Item("DL_ad6").ToString
            .Txt_Add7.Text = dt.Rows(0).Item("DL_ad7").ToString
            .txt_Phone.Text = dt.Rows(0).Item("DL_Phone").ToString
            .txt_Email.Text = dt.Rows(0).Item("DL_Email").ToString
            .Txt_Post_ID.Text = dt.Rows(0).Item("DL_Post_ID").ToString
            .Txt_Taxid.Text = dt.Rows(0).Item("DL_Taxid").ToString
            .Txt_Credit_Day.Text = dt.Rows(0).Item("DL_Credit").ToString
            .Txt_Credit_Money.Text = dt.Rows(0).Item("DL_CreditM").ToString
            .Txt_Book_Name.Text = dt.Rows(0).Item("DL_BookName").ToString
            .Txt_Book_Number.Text = dt.Rows(0).Item("DL_BookNumber").ToString
            .Txt_Bank_Name.Text = dt.Rows(0).Item("DL_BankName").ToString

            ' The group list is reloaded before the dealer's own group is set as its text, so the
            ' combo box holds the current groups when the dealer's value is applied.
            Sql = "SELECT Distinct TOP(100) DL_Group FROM TB_Dealer ORDER BY DL_Group ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_Group_DL)
            .Combo_Group_DL.Text = dt.Rows(0).Item("DL_Group").ToString

            ' The image is cleared first. If DL_Pic cannot be cast to bytes or decoded, the
            ' exception is swallowed and the picture box stays empty instead of showing the
            ' previous dealer's image.
            .PictureBox1.Image = Nothing
            Try
                Dim Dl_Pic = CType(dt.Rows(0).Item("DL_Pic"), Byte())
                .PictureBox1.Image = Image.FromStream(New IO.MemoryStream(Dl_Pic))
            Catch ex As Exception
            End Try

            .Check_Open_Btn_Pic()
            .txt_ID.Enabled = False
            .Btn_Select_Open.Enabled = False
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Both items are reset to disabled with the restricted label each time the menu opens, then
    ''' enabled only for permissions the user holds. The menu therefore reflects current rights on
    ''' every opening.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Open_Edit.Text = "1.แก้ไขข้อมูล(จำกัดสิทธิ์)"
        Btn_Delete.Text = "2.ลบข้อมูล(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_64") Then ' "1.แก้ไขข้อมูล(จำกัดสิทธิ์)"
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "1.แก้ไขข้อมูล"
        End If
        If M_permiss.HasPermission("chk_65") Then ' "2.ลบข้อมูล(จำกัดสิทธิ์)"
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2.ลบข้อมูล"
        End If

    End Sub

    ''' <summary>
    ''' Deletion is refused if any cash expense header or any AP invoice header references this
    ''' supplier. The confirmation dialog appears only after both checks pass.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        Sql = "select count (*) from tbl_cash_expense_header where supplier_id='" & DL_ID.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ เปิดใบจ่ายเงินสด ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
            Exit Sub

        End If

        Sql = "select count (*) from tbl_invoice_Header_ap where supplier_id='" & DL_ID.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ เปิดใบจ่ายเงินสด ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
            Exit Sub

        End If

        If confirm("คุณต้องการลบข้อมูล หมายเลข ID   " & DL_ID & " " & ControlChars.NewLine & ControlChars.NewLine & " ชื่อ   " & DL_Name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Sql = "delete from TB_Dealer where DL_ID = '" & DL_ID.Replace("'", "''") & "'"
        ' A return of zero from the helper is treated as nothing deleted. On success the grid is
        ' reloaded so the deleted dealer disappears and the totals are recalculated.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Call Search_Data()
        End If
    End Sub

    Private Sub Btn_Print_Report_Click(sender As Object, e As EventArgs) Handles Btn_Print_Report.Click

        With frm_Repot_Print_Preview
            Dim search As String

            Cursor.Current = Cursors.WaitCursor
            ' Rebuilds the same filter as Search_Data from the current search box and group
            ' selection, so the report lists the same dealers as the grid.
            search = CleanTextinput(txt_Search.Text).Replace("'", "''")

            ' เงื่อนไขค้นหาข้อมูล พร้อม อัพเดทข้อมูลเก่า เงื่อนไขค้นหาเดิม
            Dim whereClause As String = _
                        " 
                (dl.DL_Group Like '%" & search & "%' OR 
                dl.DL_Name Like '%" & search & "%' OR 
                DL_Phone Like '%" & search & "%'  OR 
                dl.DL_ID Like '%" & search & "%')" 'เงื่อนไขค้นหา

            ' ตรวจจับการเลือก ComboBox ถ้าไม่เลือกคือทั้งหมด

            If Combo_Group_DL.Text <> "ทั้งหมด" Then

                Dim value1 As String = Combo_Group_DL.Text.Replace("'", "''")

                ' ถ้าเลือกหมวดหมู่ ให้ต่อเงื่อนไขหมวดหมู่
                whereClause &= " AND dl.DL_Group = '" & value1 & "'"
            End If

            Sql = String.Format("
                WITH outstanding_balance AS (
	                SELECT 
		                iv.supplier_id,
		                SUM(ISNULL(iv.total_amount,0)) AS total_outstanding,
		                pm.payment_number
	                FROM tbl_invoice_Header_ap iv
	                LEFT JOIN tbl_payment_item pmi ON iv.invoice_id = pmi.invoice_id
	                LEFT JOIN tbl_payment_header pm ON pmi.payment_id = pm.payment_id
	                WHERE pm.payment_number IS NULL
	                GROUP BY iv.supplier_id, pm.payment_number
                )
                SELECT 
	                dl.DL_ID,
	                dl.DL_Name,
	                DL_ad1,
	                DL_ad2,
	                DL_ad3,
	                DL_ad4,
	                DL_ad5,
	                DL_ad6,
	                DL_ad7,
	                DL_Phone,
	                DL_Credit,
	                DL_CreditM, 
	                DL_BookName,
	                DL_BookNumber,
	                DL_BankName,
	                DL_Group,
	                ISNULL(total_outstanding, 0) AS total_outstanding,
	                ISNULL(DL_CreditM, 0)-ISNULL(total_outstanding, 0) AS credit_balance
                FROM TB_Dealer dl
                LEFT JOIN outstanding_balance ON dl.DL_ID = outstanding_balance.supplier_id
                WHERE {0}
                ORDER BY dl.DL_Group, dl.DL_Name ASC
                ", whereClause)

            ' ใช้ DataTable
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' ตัด mode report
            Dim rpt As New Print_Preview_DL()

            ' ใส่ DataSource ให้ Report
            Dim source As New Telerik.Reporting.SqlDataSource()
            ' The report's data source runs the SQL text itself. An empty connection switch
            ' setting selects Cn_Report; any other value selects Cn_Report2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                source.ConnectionString = M_cnreport.Cn_Report
                source.SelectCommand = Sql
            Else
                source.ConnectionString = M_cnreport.Cn_Report2
                source.SelectCommand = Sql
            End If

            rpt.DataSource = source
            ' The report is assigned to the viewer and refreshed before the modal preview window
            ' opens.
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub

End Class
