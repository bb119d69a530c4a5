' Lists loan types in a grid with each type's summed contract amount, interest, total, payments
' and outstanding balance, followed by a bold grey footer of column sums, and offers add, edit,
' delete and print. Get_Data_To_GridView1 builds one aggregate query filtered by the search box,
' fills the grid and tags each data row with its id, code and name. A cell click copies that tag
' into the form-level loan_type_id and loan_type_name, which the edit and delete handlers then
' read. Printing rebuilds the same query text and hands it to a Telerik report data source instead
' of running it through M_cd.
Imports System.ComponentModel
Imports DevExpress.Data.Helpers
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraPrinting
Imports Telerik.Reporting

Public Class frm_Loan_type_list
    ''' <summary>
    ''' Set from the clicked row's tag in DataGridView1_CellClick and reset to Nothing when a row
    ''' without a tag is clicked, such as the footer; the edit and delete handlers act on whatever
    ''' value was left here.
    ''' </summary>
    Dim loan_type_id As String
    Dim loan_type_name As String
    ''' <summary>
    ''' Set True before each activation-triggered load, so Activated events raised during a load do
    ''' not start another one. A successful load clears it, so the next activation reloads, for
    ''' example after a dialog closes. A failed load leaves it True, so activations stop retrying.
    ''' </summary>
    Dim skip_reload_on_activate As Boolean
    ''' <summary>
    ''' Only styles the grid; rows are first loaded by the Activated handler.
    ''' </summary>
    Private Sub frm_Loan_type_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
        End With

    End Sub

    Private Sub btn_ad_New_Click(sender As Object, e As EventArgs) Handles btn_ad_New.Click
        open_create()
    End Sub

    ''' <summary>
    ''' Handles this form's own Activated event, which fires on first show and again whenever focus
    ''' returns from a modal dialog such as frm_Loan_type.
    ''' </summary>
    Private Sub frm_Loan_Contract_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If skip_reload_on_activate Then Exit Sub
        skip_reload_on_activate = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim inputText = Txt_Search.Text
            ' An empty cleaned text leaves Where_Search empty, so every loan type is listed.
            Dim cleanedText = M_gn.CleanTextinput(inputText)
            Dim Where_Search = ""

            If cleanedText <> "" Then
                ' Doubling quotes keeps the text inside the SQL literal, e.g. O'Neil becomes
                ' O''Neil.
                Dim searchLiteral As String = Replace(cleanedText, "'", "''")
                Where_Search = "WHERE lt.loan_type_code LIKE '%" & searchLiteral & "%' OR lt.loan_type_name LIKE '%" & searchLiteral & "%'"
            End If

            ' Both CTEs aggregate per loan type before joining, so payment rows are not multiplied
            ' by contract rows. LEFT JOINs keep types that have no contracts, and COALESCE turns
            ' their totals into 0. Balance is total minus paid, e.g. 12,000 − 4,500 = 7,500.
            ' Where_Search is spliced in after the joins and before ORDER BY.
            M_cd.Sql = "
WITH cte_loan_amount AS (
    SELECT 
        loan_type_id,
        SUM(COALESCE(loan_amount, 0))        AS loan_amount,
        SUM(COALESCE(Interest_Amount, 0))    AS interest_amount,
        SUM(COALESCE(total_amount, 0))       AS total_amount
    FROM tbl_loan_contract
    GROUP BY loan_type_id
),
cte_payment_amount AS (
    SELECT 
        lc.loan_type_id,
        SUM(COALESCE(lp.payment_amount, 0)) AS payment_amount
    FROM tbl_loan_payment lp
    INNER JOIN tbl_loan_contract lc 
        ON lp.contract_id = lc.contract_id
    GROUP BY lc.loan_type_id
)

SELECT  
    lt.loan_type_id,
    lt.loan_type_code,
    lt.loan_type_name,
    lt.description,
    lt.is_active,
    lt.created_at,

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

FROM tbl_loan_type lt 
LEFT JOIN cte_loan_amount la ON lt.loan_type_id = la.loan_type_id
LEFT JOIN cte_payment_amount pa ON lt.loan_type_id = pa.loan_type_id
" & Where_Search & "
ORDER BY lt.loan_type_id;
"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            With DataGridView1
                ' After Clear, the i-th added row sits at index i, which the Rows(i) lookups below
                ' rely on.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' The tuple holds id, code and name; CellClick reads Item1 and Item3. The
                    ' footer row gets no tag, which is how CellClick tells it apart.
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i).Item("loan_type_id").ToString, dt.Rows(i).Item("loan_type_code").ToString, dt.Rows(i).Item("loan_type_name").ToString)
                    ' Running number starting at 1; column 0 is left unfilled here.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i).Item("loan_type_code").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i).Item("loan_type_name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i).Item("description").ToString
                    ' Each row defaults to the red disabled label and is switched to the blue
                    ' enabled label only when is_active converts to True. A DBNull value makes
                    ' CBool throw, which ends the load in the Catch block.
                    .Rows(i).Cells(5).Value = "ปิดใช้"
                    .Rows(i).Cells(5).Style.ForeColor = Color.Red
                    If CBool(dt.Rows(i).Item("is_active")) = True Then
                        .Rows(i).Cells(5).Value = "เปิดใช้"
                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                    End If


                    ' Amounts are stored as formatted text, e.g. 1234.5 becomes "1,234.50".
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i).Item("loan_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CDbl(dt.Rows(i).Item("interest_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(8).Value = CDbl(dt.Rows(i).Item("total_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(9).Value = CDbl(dt.Rows(i).Item("payment_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(10).Value = CDbl(dt.Rows(i).Item("balance")).ToString("#,##0.00")

                    .Rows(i).Cells(8).Style.ForeColor = Color.Red
                    .Rows(i).Cells(9).Style.ForeColor = Color.Green
                    .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                Next

                ' Sums are taken after all data rows exist and before the footer is added, so the
                ' footer is never counted in its own totals.
                Dim Sum_Column_DataGridView6 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 6)
                Dim Sum_Column_DataGridView7 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 7)
                Dim Sum_Column_DataGridView8 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 8)
                Dim Sum_Column_DataGridView9 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 9)
                Dim Sum_Column_DataGridView10 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 10)
                ' For these amounts this pattern yields the same text as the per-row "#,##0.00"
                ' format.
                Dim format_num = "###,###,##0.00"

                ' Rows.Count before Add is the index the new footer row receives.
                Dim i_Footer As Integer = .Rows.Count
                .Rows.Add()
                .Rows(i_Footer).Height = 25
                .Rows(i_Footer).Cells(5).Value = "รวมสุทธิ"
                .Rows(i_Footer).Cells(6).Value = Format(Sum_Column_DataGridView6, format_num)
                .Rows(i_Footer).Cells(7).Value = Format(Sum_Column_DataGridView7, format_num)
                .Rows(i_Footer).Cells(8).Value = Format(Sum_Column_DataGridView8, format_num)
                .Rows(i_Footer).Cells(9).Value = Format(Sum_Column_DataGridView9, format_num)
                .Rows(i_Footer).Cells(10).Value = Format(Sum_Column_DataGridView10, format_num)
                .Rows(i_Footer).Cells(8).Style.ForeColor = Color.Red
                .Rows(i_Footer).Cells(9).Style.ForeColor = Color.Green
                .Rows(i_Footer).Cells(10).Style.ForeColor = Color.Blue
                ' Styles every column of the footer, including ones left empty.
                For colIndex = 0 To .Columns.Count - 1
                    .Rows(i_Footer).Cells(colIndex).Style.BackColor = Color.LightGray
                    .Rows(i_Footer).Cells(colIndex).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            End With
            skip_reload_on_activate = False
        Catch ex As Exception
            ' Setting True here stops the Activated handler from reloading and showing this error
            ' again each time focus returns.
            skip_reload_on_activate = True
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try


        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clicks on headers (RowIndex −1) are ignored. Any data cell click selects that loan type,
    ''' even if the menu is not opened.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim ID_Name As Tuple(Of String, String, String) = CType(row.Tag, Tuple(Of String, String, String))
                    loan_type_id = ID_Name.Item1
                    loan_type_name = ID_Name.Item3

                    ' The context menu opens at the mouse only from the column headed "..." and
                    ' only on tagged rows.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim pos As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(pos)
                    End If
                Else
                    loan_type_id = Nothing
                    loan_type_name = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Both items start disabled with the restricted labels and are enabled separately by
    ''' permission keys chk_64 (edit) and chk_65 (delete). This is re-evaluated each time the menu
    ''' opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Text = "2. แก้ไขประเภท(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบข้อมูล(จำกัดสิทธิ์)"
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "2. แก้ไขประเภท"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Text = "3. ลบข้อมูล"
            Btn_Delete.Enabled = True
        End If
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        Cursor.Current = Cursors.WaitCursor
        open_create()
    End Sub
    ''' <summary>
    ''' Works on the default instance of frm_Loan_type, marking the type active and the confirm
    ''' button as a blue save action before showing it modally. Closing it reactivates this form,
    ''' which reloads the grid unless the last load failed.
    ''' </summary>
    Friend Sub open_create()
        With frm_Loan_type
            .CheckEdit_on_off.Checked = True
            .btn_Confrim.Enabled = True
            .btn_Confrim.Text = "บันทึกข้อมูล"
            .btn_Confrim.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        ' In VB, Nothing compares equal to "", so a selection cleared by clicking the footer also
        ' lands here.
        If loan_type_id = "" Then
            M_cd.msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Dim word As String = "loan_type_id = '" & Replace(loan_type_id, "'", "''") & "'"
        ' Prefills the shared dialog from row 0 of a lookup by id. Its loan_type_id and
        ' loan_type_code fields are set along with the text boxes, and the button is labelled as a
        ' red edit action.
        With frm_Loan_type
            M_cd.Sql = String.Format("SELECT  loan_type_id, loan_type_code, loan_type_name, description, is_active, created_at
FROM  dbo.tbl_loan_type WHERE {0}", word)
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            .loan_type_id = dt.Rows(0).Item("loan_type_id").ToString
            .loan_type_code = dt.Rows(0).Item("loan_type_code").ToString
            .txt_type_code.Text = dt.Rows(0).Item("loan_type_code").ToString
            .txt_type_name.Text = dt.Rows(0).Item("loan_type_name").ToString
            .txt_type_detail.Text = dt.Rows(0).Item("description").ToString
            ' CInt of is_active is assigned to a Boolean, so any nonzero value checks the box.
            .CheckEdit_on_off.Checked = CInt(dt.Rows(0).Item("is_active"))
            .btn_Confrim.Enabled = True
            .btn_Confrim.Text = "แก้ไขข้อมูล"
            .btn_Confrim.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Deletion is refused when any contract still references the type. Otherwise it asks for
    ''' confirmation, deletes by id, and only when a row was affected plays a sound, reloads the
    ''' grid and then reports success.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        'ตรวจสอบก่อนลบ
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_loan_contract WHERE loan_type_id='" & Replace(loan_type_id, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("ประเภท ( " & loan_type_name & " ) ได้นำไปใช้งานแล้วไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim Confirm_Del = M_cd.confirm("คุณต้องการลบประเภท ( " & loan_type_name & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน")
        If Confirm_Del = vbNo Then
            Exit Sub
        End If


        M_cd.Sql = "delete from tbl_loan_type where loan_type_id = '" & Replace(loan_type_id, "'", "''") & "'"
        Dim cnt As Integer = M_cd.cmd_excuteNonquery()
        If cnt > 0 Then
            M_gn.PlaySoundEffect_Delete()
            Get_Data_To_GridView1()
            M_cd.msg_ok("ลบข้อมูล ( " & loan_type_name & " ) สำเร็จ", "สำเร็จ")
        End If
    End Sub


    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        print_report_loan_type_list()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid's query from the current search box, so the report shows the same filtered
    ''' types as the grid. The Telerik SqlDataSource runs that query itself.
    ''' </summary>
    Private Sub print_report_loan_type_list()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            Dim inputText = Txt_Search.Text
            Dim cleanedText = M_gn.CleanTextinput(inputText)
            Dim Where_Search = ""

            If cleanedText <> "" Then
                Dim searchLiteral As String = Replace(cleanedText, "'", "''")
                Where_Search = "WHERE lt.loan_type_code LIKE '%" & searchLiteral & "%' OR lt.loan_type_name LIKE '%" & searchLiteral & "%'"
            End If
            M_cd.Sql = "
WITH cte_loan_amount AS (
    SELECT 
        loan_type_id,
        SUM(COALESCE(loan_amount, 0))        AS loan_amount,
        SUM(COALESCE(Interest_Amount, 0))    AS interest_amount,
        SUM(COALESCE(total_amount, 0))       AS total_amount
    FROM tbl_loan_contract
    GROUP BY loan_type_id
),
cte_payment_amount AS (
    SELECT 
        lc.loan_type_id,
        SUM(COALESCE(lp.payment_amount, 0)) AS payment_amount
    FROM tbl_loan_payment lp
    INNER JOIN tbl_loan_contract lc 
        ON lp.contract_id = lc.contract_id
    GROUP BY lc.loan_type_id
)

SELECT  
    lt.loan_type_id,
    lt.loan_type_code,
    lt.loan_type_name,
    lt.description,
    lt.is_active,
    lt.created_at,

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

FROM tbl_loan_type lt 
LEFT JOIN cte_loan_amount la ON lt.loan_type_id = la.loan_type_id
LEFT JOIN cte_payment_amount pa ON lt.loan_type_id = pa.loan_type_id
" & Where_Search & "
ORDER BY lt.loan_type_id;
"
            Dim rpt = New Report_loan_type_list
            Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()
            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report; any other value
            ' selects Cn_Report2. The SQL is the same either way.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
                sqlDataSource1.SelectCommand = M_cd.Sql
            Else
                sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
                sqlDataSource1.SelectCommand = M_cd.Sql
            End If

            ' Overwriting M_cd.Sql is only harmless because SelectCommand already holds a copy of
            ' the report query.
            M_cd.Sql = String.Format("select * from tb_Shop")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            rpt.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            rpt.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString & " " & dt.Rows(0).Item("Shop_Address2").ToString & " " & dt.Rows(0).Item("Shop_Phone").ToString

            'รูปกิจการ
            Try

                Dim byteArray As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(byteArray))
            Catch ex As Exception
            End Try

            rpt.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

End Class
