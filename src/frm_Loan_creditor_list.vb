' Lists loan creditors in a grid, each with loan, interest, total, paid and balance figures taken
' from contracts and payments, filtered by search text on name or phone, with a bold totals row at
' the end. Get_Data_To_GridView1 fills the grid on activation, on search and after a delete, and
' the skip_next_reload flag decides when activation may reload. Clicking a row saves its id and
' name in form fields that the context menu's Edit and Delete handlers then use. Create and Edit
' open frm_Loan_creditor modally. Print runs the same query with a parameter through a Telerik
' report.
Imports System.ComponentModel
Imports System.IO

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer
Imports Telerik.ReportViewer.WinForms

Public Class frm_Loan_creditor_list


    ''' <summary>
    ''' Set by DataGridView1_CellClick from the clicked row's Tag and read by Btn_Edit_Click and
    ''' Btn_Delete_Click. Cleared to Nothing when a row without a Tag, such as the totals row, is
    ''' clicked.
    ''' </summary>
    Dim creditor_id As String
    Dim creditor_name As String
    ''' <summary>
    ''' True while a load is running or after a failed load, so Activated does not start another
    ''' load. A successful load sets it back to False, so the next activation reloads.
    ''' </summary>
    Dim skip_next_reload As Boolean
    ''' <summary>
    ''' Only styles the grid. The first data load comes from the Activated event, which fires once
    ''' the form is shown.
    ''' </summary>
    Private Sub frm_Loan_creditor_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' ปรับความกว้างของหัวข้อคอลัมน์อัตโนมัติ
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' เลือกเฉพาะเซลล์
            .SelectionMode = DataGridViewSelectionMode.CellSelect
        End With

    End Sub
  

    Private Sub btn_ad_New_Click(sender As Object, e As EventArgs) Handles btn_ad_New.Click
        Cursor.Current = Cursors.WaitCursor
        Call open_create_creditor()
    End Sub

    ''' <summary>
    ''' Modal dialogs opened from this form (create, edit, print preview) raise Activated again when
    ''' they close, so the grid refreshes after edits. Setting the flag before loading stops a
    ''' message box shown during the load from starting a second, nested load.
    ''' </summary>
    Private Sub frm_Loan_creditor_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If skip_next_reload Then Return
        skip_next_reload = True
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Enter (Chr 13) runs the search; Handled = True keeps the key from reaching the text box.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Builds the SQL into the shared Sql variable, runs it with cmd_excuteTeDataTable, writes one
    ''' grid row per creditor and then adds the totals row. Any exception shows a message and keeps
    ''' skip_next_reload True.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try

            ' Single quotes are doubled for the SQL literal, so O'Neil becomes O''Neil. An empty
            ' search gives Like '%%', which matches every non-null name or phone.
            Dim txt_search_data As String = QuoteText(M_gn.CleanTextinput(Txt_Search.Text))
            Dim data_search As String = "creditor_name Like '%" & txt_search_data & "%' OR phone Like '%" & txt_search_data & "%'"


            ' Each CTE adds up values per creditor before the join, so a creditor with 3 contracts
            ' and 5 payments is not counted several times. Payments reach a creditor only through
            ' their contract. The LEFT JOINs keep creditors with no contracts, and COALESCE gives
            ' them zeros. For example, a total of 11,000 with 4,000 paid gives a balance of 7,000.
            Sql = $"
            WITH cte_loan_amount AS (
                SELECT 
                    creditor_id,
                    SUM(COALESCE(loan_amount, 0))        AS loan_amount,
                    SUM(COALESCE(Interest_Amount, 0))    AS interest_amount,
                    SUM(COALESCE(total_amount, 0))       AS total_amount
                FROM tbl_loan_contract
                GROUP BY creditor_id
            ),

            cte_payment_amount AS (
                SELECT 
                    lc.creditor_id,
                    SUM(COALESCE(lp.payment_amount, 0)) AS payment_amount
                FROM tbl_loan_payment lp
                INNER JOIN tbl_loan_contract lc 
                    ON lp.contract_id = lc.contract_id
                GROUP BY lc.creditor_id
            )

            SELECT  
	            lc.creditor_id, 
	            lc.creditor_code, 
	            lc.creditor_name, 
	            lc.phone, 
	            lc.address, 
	            lc.remark, 
	            lc.is_active, 
	            lc.interest_rate,
                -- ยอดเงินกู้
                COALESCE(la.loan_amount, 0)        AS loan_amount,
                -- ดอกเบี้ย
                COALESCE(la.interest_amount, 0)    AS interest_amount,
                -- ยอดรวม (เงินกู้ + ดอก)
                COALESCE(la.total_amount, 0)       AS total_amount,
                -- ยอดที่ชำระแล้ว
                COALESCE(pa.payment_amount, 0)     AS payment_amount,
                -- ยอดคงเหลือ
                COALESCE(la.total_amount, 0) - COALESCE(pa.payment_amount, 0) AS balance
            FROM tbl_loan_creditor lc
            LEFT JOIN cte_loan_amount la ON lc.creditor_id = la.creditor_id
            LEFT JOIN cte_payment_amount pa ON lc.creditor_id = pa.creditor_id
            WHERE {data_search} 
            ORDER BY lc.creditor_code;"


            Dim dt As DataTable = cmd_excuteTeDataTable()
            With DataGridView1
                ' Clearing also removes the old totals row. Cell indexes 1 to 13 follow the grid's
                ' column layout; cell 0 is not written here.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28


                    ' The (id, code, name) tuple is what CellClick reads back. The totals row gets
                    ' no Tag, so clicking it clears the selection.
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i).Item("creditor_id").ToString(),
                    dt.Rows(i).Item("creditor_code").ToString(),
                    dt.Rows(i).Item("creditor_name").ToString())

                    ' Running number starting at 1, not the database id.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i).Item("creditor_code").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i).Item("creditor_name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i).Item("phone").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i).Item("address").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i).Item("remark").ToString

                    ' Starts as inactive in red and switches to active in blue only when is_active
                    ' is true.
                    .Rows(i).Cells(7).Value = "ปิดใช้"
                    .Rows(i).Cells(7).Style.ForeColor = Color.Red
                    If CBool(dt.Rows(i).Item("is_active")) Then
                        .Rows(i).Cells(7).Value = "เปิดใช้"
                        .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                    End If


                    ' Shown as, for example, "1.5 %". The edit form's rate text gets the same
                    ' suffix.
                    .Rows(i).Cells(8).Value = dt.Rows(i).Item("interest_rate").ToString() & " %"
                    ' The COALESCE calls in the query make these five amounts non-null, so CDbl
                    ' does not receive DBNull.
                    .Rows(i).Cells(9).Value = CDbl(dt.Rows(i).Item("loan_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(10).Value = CDbl(dt.Rows(i).Item("interest_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(11).Value = CDbl(dt.Rows(i).Item("total_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(12).Value = CDbl(dt.Rows(i).Item("payment_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(13).Value = CDbl(dt.Rows(i).Item("balance")).ToString("#,##0.00")

                    .Rows(i).Cells(11).Style.ForeColor = Color.Red
                    .Rows(i).Cells(12).Style.ForeColor = Color.Green
                    .Rows(i).Cells(13).Style.ForeColor = Color.Blue

                Next
                ' Sums the values just written to columns 9 to 13. The totals row does not exist
                ' yet, so it is not counted in its own sum.
                Dim c_Column9 As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 9)
                Dim c_Column10 As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 10)
                Dim c_Column11 As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 11)
                Dim c_Column12 As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 12)
                Dim c_Column13 As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 13)

                Dim frm As String = "###,###,##0.00"

                ' The row count before Add is the index of the new row; with 3 creditor rows, ro
                ' is 3.
                Dim ro As Integer = .Rows.Count
                .Rows.Add()
                .Rows(ro).Height = 25
                .Rows(ro).Cells(8).Value = "รวมสุทธิ"
                .Rows(ro).Cells(9).Value = Format(c_Column9, frm)
                .Rows(ro).Cells(10).Value = Format(c_Column10, frm)
                .Rows(ro).Cells(11).Value = Format(c_Column11, frm)
                .Rows(ro).Cells(12).Value = Format(c_Column12, frm)
                .Rows(ro).Cells(13).Value = Format(c_Column13, frm)


                .Rows(ro).Cells(11).Style.ForeColor = Color.Red
                .Rows(ro).Cells(12).Style.ForeColor = Color.Green
                .Rows(ro).Cells(13).Style.ForeColor = Color.Blue

                ' Gray, bold cells across every column mark the totals row.
                For index2 As Integer = 0 To .Columns.Count - 1
                    .Rows(ro).Cells(index2).Style.BackColor = Color.LightGray
                    .Rows(ro).Cells(index2).Style.Font = New Font("Tahoma", 10, System.Drawing.FontStyle.Bold)
                Next

            End With
            ' Allows the next activation to reload again.
            skip_next_reload = False
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Keeps activation from repeating a failing load on every focus change; a search can
            ' still try again.
            skip_next_reload = True
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Header clicks give a row or column index of -1 and are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim dgv As DataGridView = Me.DataGridView1
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim row As DataGridViewRow = dgv.Rows(e.RowIndex)

            ' ดึค่าจาก Tag ที่เราเก็บ tupple
            If row.Tag IsNot Nothing Then
                Dim tagValue = CType(row.Tag, Tuple(Of String, String, String))

                creditor_id = tagValue.Item1
                creditor_name = tagValue.Item3

                ' Only the column headed "..." opens the menu, at the mouse position; other cells
                ' just record the row.
                If dgv.Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' Show Menu where is mouse
                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)

                End If
            Else
                creditor_id = Nothing
                creditor_name = Nothing
            End If
        End If
        dgv = Nothing
    End Sub
    ''' <summary>
    ''' Resets both items to disabled with the restricted labels each time the menu opens.
    ''' Permission keys chk_64 (edit) and chk_65 (delete) then re-enable them, so a permission
    ''' change applies the next time the menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Text = "2. แก้ไขเจ้าหนี้(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบข้อมูล(จำกัดสิทธิ์)"
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False
        If M_permiss.HasPermission("chk_64") Then Btn_Edit.Enabled = True : Btn_Edit.Text = "2. แก้ไขเจ้าหนี้"
        If M_permiss.HasPermission("chk_65") Then Btn_Delete.Text = "3. ลบข้อมูล" : Btn_Delete.Enabled = True
    End Sub
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        Cursor.Current = Cursors.WaitCursor
        Call open_create_creditor()
    End Sub

    ''' <summary>
    ''' Puts frm_Loan_creditor into create mode: the code can be edited, an id is generated and the
    ''' creditor is set active. ShowDialog blocks until the form closes, after which Activated
    ''' refreshes this list.
    ''' </summary>
    Friend Sub open_create_creditor()
        With frm_Loan_creditor
            .txt_creditor_code.Enabled = True
            .genarate_ID_Auto()
            .CheckEdit_on_off.Checked = True
            .btn_Confrim.Enabled = True
            .btn_Confrim.Text = "บันทึกข้อมูล"
            .btn_Confrim.ForeColor = Color.Blue
            .ShowDialog()

        End With

    End Sub
    ''' <summary>
    ''' VB's = treats Nothing like "", so a creditor_id that was cleared or never set also shows
    ''' this message. The row is read fresh from the database rather than from the grid, so the form
    ''' shows current values.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        If creditor_id = "" Then : msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
        Else
            Cursor.Current = Cursors.WaitCursor

            Dim SqlWhere As String = "creditor_id = '" & QuoteText(creditor_id) & "'"
            With frm_Loan_creditor
                Sql = $"SELECT  creditor_id, creditor_code, creditor_name, address, phone, remark, is_active, interest_rate
FROM  dbo.tbl_loan_creditor WHERE {SqlWhere}"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                    msg_confirm("ไม่พบข้อมูลเจ้าหนี้ !", "แจ้งเตือน")
                    Exit Sub
                End If

                ' The id and code are set on the edit form so its save can find the record; the
                ' code box is locked below.
                .creditor_id = dt.Rows(0).Item("creditor_id").ToString
                .creditor_code = dt.Rows(0).Item("creditor_code").ToString
                .txt_creditor_code.Text = dt.Rows(0).Item("creditor_code").ToString
                .txt_creditor_name.Text = dt.Rows(0).Item("creditor_name").ToString
                .txt_creditor_add.Text = dt.Rows(0).Item("address").ToString
                .txt_creditor_phone.Text = dt.Rows(0).Item("phone").ToString

                .txt_creditor_remark.Text = dt.Rows(0).Item("remark").ToString()
                .txt_interest_rate.Text = dt.Rows(0).Item("interest_rate").ToString() & " %"
                ' Any non-zero is_active ticks the active switch.
                .CheckEdit_on_off.Checked = CInt(dt.Rows(0).Item("is_active")) <> 0

                .txt_creditor_code.Enabled = False
                .btn_Confrim.Enabled = True
                .btn_Confrim.Text = "แก้ไขข้อมูล"
                .btn_Confrim.ForeColor = Color.Red
                .ShowDialog()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Deleting is refused while any contract still refers to the creditor. Otherwise the user
    ''' confirms, the row is deleted and the grid reloads.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Sql = "SELECT COUNT(*) FROM tbl_loan_contract WHERE creditor_id='" & QuoteText(creditor_id) & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("เจ้าหนี้ ( " & creditor_name & " ) ได้นำไปใช้งานแล้วไม่สามารถลบได้ !", "แจ้งเตือน")
            Return
        End If

        If confirm("คุณต้องการลบเจ้าหนี้ ( " & creditor_name & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return

        Sql = "delete from tbl_loan_creditor where creditor_id = '" & QuoteText(creditor_id) & "'"

        ' The grid is reloaded and success is reported only when the DELETE removed a row.
        If cmd_excuteNonquery() > 0 Then
            M_gn.PlaySoundEffect_Delete()
            Call Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล ( " & creditor_name & " ) สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Call print_report_loan_creditor_list()
    End Sub

    ''' <summary>
    ''' Doubles each apostrophe for a SQL string literal. Nothing is returned unchanged, and
    ''' concatenating it gives an empty value.
    ''' </summary>
    Private Shared Function QuoteText(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function
    Private Sub print_report_loan_creditor_list()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            Dim txt_search_data As String = M_gn.CleanTextinput(Txt_Search.Text)
            Dim data_search As String = "creditor_name Like '%' + @search + '%' OR phone Like '%' + @search + '%'"

            Sql = $"
            WITH cte_loan_amount AS (
                SELECT 
                    creditor_id,
                    SUM(COALESCE(loan_amount, 0))        AS loan_amount,
                    SUM(COALESCE(Interest_Amount, 0))    AS interest_amount,
                    SUM(COALESCE(total_amount, 0))       AS total_amount
                FROM tbl_loan_contract
                GROUP BY creditor_id
            ),

            cte_payment_amount AS (
                SELECT 
                    lc.creditor_id,
                    SUM(COALESCE(lp.payment_amount, 0)) AS payment_amount
                FROM tbl_loan_payment lp
                INNER JOIN tbl_loan_contract lc 
                    ON lp.contract_id = lc.contract_id
                GROUP BY lc.creditor_id
            )

            SELECT  
	            lc.creditor_id, 
	            lc.creditor_code, 
	            lc.creditor_name, 
	            lc.phone, 
	            lc.address, 
	            lc.remark, 
	            lc.is_active, 
	            lc.interest_rate,
                -- ยอดเงินกู้
                COALESCE(la.loan_amount, 0)        AS loan_amount,
                -- ดอกเบี้ย
                COALESCE(la.interest_amount, 0)    AS interest_amount,
                -- ยอดรวม (เงินกู้ + ดอก)
                COALESCE(la.total_amount, 0)       AS total_amount,
                -- ยอดที่ชำระแล้ว
                COALESCE(pa.payment_amount, 0)     AS payment_amount,
                -- ยอดคงเหลือ
                COALESCE(la.total_amount, 0) - COALESCE(pa.payment_amount, 0) AS balance
            FROM tbl_loan_creditor lc
            LEFT JOIN cte_loan_amount la ON lc.creditor_id = la.creditor_id
            LEFT JOIN cte_payment_amount pa ON lc.creditor_id = pa.creditor_id
            WHERE {data_search} 
            ORDER BY lc.creditor_code;"


            Dim rp As New Report_loan_creditor_list
            Dim dt As DataTable
            Dim sqlDb As New Telerik.Reporting.SqlDataSource()
            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report; any other value
            ' selects Cn_Report2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDb.ConnectionString = Cn_Report
                sqlDb.SelectCommand = Sql
            Else
                sqlDb.ConnectionString = Cn_Report2
                sqlDb.SelectCommand = Sql
            End If
            ' A Nothing search is passed as "", which matches all creditors the same way an empty
            ' grid search does.
            sqlDb.Parameters.Add("@search", System.Data.DbType.String, If(txt_search_data, ""))

            ' SelectCommand already holds the report query string, so reusing Sql here for the
            ' shop header does not change the report. The header and logo come from the first
            ' tb_Shop row.
            Sql = String.Format("select * from tb_Shop")
            dt = cmd_excuteTeDataTable()
            rp.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            rp.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString & " " & dt.Rows(0).Item("Shop_Address2").ToString & " " & dt.Rows(0).Item("Shop_Phone").ToString

            ' A missing or unreadable logo is ignored, so the report still shows without a
            ' picture.
            Try
                Dim img As Byte() = DirectCast(dt.Rows(0)("Pic"), Byte())
                Dim ms As New System.IO.MemoryStream(img)
                'convert memorystream to stream
                Dim picLogo As Stream = DirectCast(ms, Stream)

                rp.PictureBox1.Value = System.Drawing.Image.FromStream(picLogo)
            Catch ex As Exception

            End Try


            ' The data query runs when the viewer refreshes, not when the data source is assigned.
            rp.DataSource = sqlDb
            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
