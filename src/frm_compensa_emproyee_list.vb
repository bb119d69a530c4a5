' Lists employees with their compensation totals, filtered by a category combo and a name or phone
' search, and from the chosen row opens a detail grid, an add-compensation dialog and two reports.
' Every refresh path (Activated, Enter in the search box, the search button and a focused combo
' change) goes through Get_Data_To_GridView1, which rebuilds DataGridView1 from one query.
' Clicking a grid row stores the employee ID and name in form fields. The detail grid, the add
' dialog and the single-employee report all read that stored ID, so a row must be clicked before
' they target an employee. Every value placed into SQL text goes through SqlText, which doubles
' its single quotes.
Imports System.IO
Imports DevExpress.XtraEditors
Imports Telerik.Reporting.Processing
Public Class frm_compensa_emproyee_list
    ''' <summary>
    ''' Employee ID read from cell 3 of the last clicked DataGridView1 row; it stays empty until a
    ''' click and is shared by the detail grid, the add dialog and the per-employee report.
    ''' </summary>
    Dim EM_id_select As String
    ''' <summary>
    ''' Name from cell 4 of the same click, shown as the label above DataGridView2.
    ''' </summary>
    Dim Em_Name_select As String
    Private Sub frm_compensa_emproyee_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50 ' Set width for column
            .Columns(1).Width = 50
            .Columns(2).Width = 100
        End With
        ' Load runs before Activated, so the combo already holds its extra selected item when the
        ' first grid fill reads Combo_Division.Text.
        Get_combo()
    End Sub

    Private Sub CheckBox_Responsi_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_show_com.CheckedChanged
        ' Focus() is called and its result gates the toggle; when it returns False the panel
        ' visibility and column sizing stay as they were.
        If CheckBox_show_com.Focus Then
            If CheckBox_show_com.Checked = True Then
                GroupControl2_Responsi.Visible = True
                ' While the compensation panel is visible, columns size to their displayed content
                ' instead of stretching to fill the grid.
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            Else
                GroupControl2_Responsi.Visible = False
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End If
        End If
    End Sub

    Private Sub Get_combo()
        M_cd.Sql = "SELECT Distinct cat.category_name 
            FROM TB_Emproyee AS em
            INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id ORDER BY cat.category_name"
        ' The distinct category names are loaded first, so the added item ends up last in the
        ' list.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Division)
        Combo_Division.Items.Add("ทั้งหมด")
        ' Selecting the added item by default means the first load applies no category filter,
        ' because Get_Data_To_GridView1 and Btn_Print_Click both skip the category condition for
        ' this exact text.
        Combo_Division.Text = "ทั้งหมด"
    End Sub

    Private Sub frm_compensa_emproyee_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, including when the add-compensation
        ' dialog or the report preview closes, so the totals reload after those dialogs.
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Setting Text in Get_combo raises this during Load, when the combo does not hold focus, so
    ''' no query runs then.
    ''' </summary>
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged
        If Combo_Division.ContainsFocus Then
            Get_Data_To_GridView1()
        End If

    End Sub


    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is the Enter key; marking the event handled stops the keypress from being passed
        ' on after the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            With DataGridView1
                ' The text is cleaned first and then escaped, so a search for O'Neil reaches SQL
                ' as O''Neil.
                Dim searchText As String = SqlText(M_gn.CleanTextinput(Txt_Search.Text))
                Dim Divesion As String = M_gn.CleanTextinput(Combo_Division.Text)

                ' สร้างเงื่อนไขการค้นหาชื่อพนักงาน
                Dim searchCondition As String = "em.Em_Name Like '%" & searchText & "%' OR em.Em_Phone Like '%" & searchText & "%'"

                ' สร้างเงื่อนไขแผนก / หน่วยงาน
                Dim divisionCondition As List(Of String) = New List(Of String)()
                ' The check runs on the unescaped text, and only afterwards is the name escaped
                ' for the SQL literal.
                If Not Divesion = "ทั้งหมด" Then
                    divisionCondition.Add("cat.category_name = '" & SqlText(Divesion) & "'")
                End If

                ' รวมเงื่อนไขทั้งหมด
                Dim finalCondition As String = If(divisionCondition.Count > 0, String.Join(" AND ", divisionCondition) & " AND (" & searchCondition & ")", searchCondition)

                ' Compensation is summed per employee before the join, so each employee appears
                ' once; ISNULL turns a missing sum into 0 for employees without records. The
                ' filter sits inside the second CTE because it refers to the em and cat aliases,
                ' and a category filter drops employees whose category join found nothing.
                M_cd.Sql = $"WITH sum_compensation AS (
                    SELECT 
                        Em_ID, 
                        SUM(Amount) AS Amount
                    FROM TB_Emproyee_compensation_record
                    GROUP BY Em_ID
                ),
                employee_with_total AS (
                    SELECT 
                        em.Em_ID,
                        em.category_id,
                        cat.category_name,
                        em.Em_Name,
                        em.Em_Phone,
                        em.Em_Email,
                        em.Em_ad1,
                        em.Em_ad2,
                        em.Em_ad3,
                        em.Em_ad4,
                        em.Em_ad5,
                        em.Em_ad6,
                        em.Em_ad7,
                        ISNULL(com.Amount, 0) AS Total_amount
                    FROM TB_Emproyee AS em
                    LEFT OUTER JOIN sum_compensation AS com ON em.Em_ID = com.Em_ID
                    LEFT JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id
                    WHERE {finalCondition}
                )
                SELECT *
                FROM employee_with_total
                ORDER BY category_name, Em_Name;"

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Rows are cleared and then added in order, so grid row i always matches dt row i
                ' in the loop below.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        ' Cell 1 holds a running number starting at 1, not the ID; column 0 is
                        ' left empty, and the ID goes into cell 3, where the click handler reads
                        ' it.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("category_name").ToString()
                        .Rows(i).Cells(3).Value = dt.Rows(i)("Em_ID").ToString()
                        .Rows(i).Cells(4).Value = dt.Rows(i)("Em_Name").ToString()
                        ' The seven address parts are joined with single spaces, so empty parts
                        ' leave runs of spaces instead of being skipped.
                        .Rows(i).Cells(5).Value = dt.Rows(i)("Em_ad1").ToString() & " " &
                                              dt.Rows(i)("Em_ad2").ToString() & " " &
                                              dt.Rows(i)("Em_ad3").ToString() & " " &
                                              dt.Rows(i)("Em_ad4").ToString() & " " &
                                              dt.Rows(i)("Em_ad5").ToString() & " " &
                                              dt.Rows(i)("Em_ad6").ToString() & " " &
                                              dt.Rows(i)("Em_ad7").ToString()
                        .Rows(i).Cells(6).Value = dt.Rows(i)("Em_Phone").ToString() & " " & dt.Rows(i)("Em_Email").ToString()
                    Next
                End If
            End With

        Catch ex As Exception
            ' Any failure in building, running or filling shows the message, and the grid may then
            ' be left cleared or partly filled.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after Try so the cursor is restored whether or not the query failed.
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks arrive with index -1 and are ignored here.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

            EM_id_select = ""
            With DataGridView1
                Dim numrow As Integer
                numrow = .Rows.Count 'เก็บจำนวน record ของ gridview
                ' Both fields are overwritten on every data-row click, so the last click decides
                ' which employee the other actions use.
                EM_id_select = .Rows(e.RowIndex).Cells(3).Value
                Em_Name_select = .Rows(e.RowIndex).Cells(4).Value
                If Not String.IsNullOrEmpty(EM_id_select) Then
                    ' Clicks in the column headed ... open the context menu at the mouse position,
                    ' and clicks in any other column load the detail grid instead.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim menuPosition As System.Drawing.Point
                        menuPosition = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(menuPosition)
                    Else
                        Get_Data_To_GridView2()
                    End If
                End If
            End With
        End If
    End Sub

    Private Function SqlText(value As String) As String
        ' Nothing becomes an empty string and each quote is doubled, so O'Neil becomes O''Neil
        ' inside the quoted literal.
        Return If(value, "").Replace("'", "''")
    End Function

    Private Sub Btn_ad_com_Click(sender As Object, e As EventArgs) Handles Btn_ad_com.Click
        With frm_em_ad_compensation
            M_cd.Sql = $"SELECT 
                        em.Em_ID,
                        em.category_id,
						cat.category_name,
                        em.Em_Name,
                        em.Em_Phone,
                        em.Em_Email,
                        em.Em_ad1,
                        em.Em_ad2,
                        em.Em_ad3,
                        em.Em_ad4,
                        em.Em_ad5,
                        em.Em_ad6,
                        em.Em_ad7,
                        em.Em_Post_ID
                FROM TB_Emproyee em 
	            LEFT JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                WHERE Em_ID = '{SqlText(EM_id_select)}'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            ' When no row comes back, the dialog still opens without these fields filled.
            If dt.Rows.Count > 0 Then
                .lbl_em_id.Text = dt.Rows(0)("Em_ID").ToString()
                .txt_Name_Last.Text = dt.Rows(0)("Em_Name").ToString()
                .Txt_Add1.Text = dt.Rows(0)("Em_ad1").ToString()
                .Txt_Add2.Text = dt.Rows(0)("Em_ad2").ToString()
                .Txt_Add3.Text = dt.Rows(0)("Em_ad3").ToString()
                .Txt_Add4.Text = dt.Rows(0)("Em_ad4").ToString()
                .Txt_Add5.Text = dt.Rows(0)("Em_ad5").ToString()
                .Txt_Add6.Text = dt.Rows(0)("Em_ad6").ToString()
                .Txt_Add7.Text = dt.Rows(0)("Em_ad7").ToString()
                .txt_Phone.Text = dt.Rows(0)("Em_Phone").ToString()
                .Txt_Post_ID.Text = dt.Rows(0)("Em_Post_ID").ToString()
                .lbl_division.Text = dt.Rows(0)("category_name").ToString()
                ' Cleared before the lookup so an earlier employee's picture does not remain when
                ' this one has no picture row (Rows(0) throws) or its bytes are not an image; both
                ' errors are caught and ignored.
                .PictureBox1.Image = Nothing
                Try
                    M_cd.Sql = $"select * from TB_Emproyee_pic Where Em_ID='{SqlText(EM_id_select)}'"
                    Dim dt_pic As DataTable = M_cd.cmd_excuteTeDataTable()
                    Dim imageData As Byte() = dt_pic.Rows(0)("Em_Pic")
                    .PictureBox1.Image = Image.FromStream(New MemoryStream(imageData))
                Catch ex As Exception

                End Try
                ' Called only after the ID label and the other fields are filled.
                .Get_datagridview()
            End If
            ' ShowDialog blocks until the dialog closes; the Activated event then reloads
            ' DataGridView1 with the new totals.
            .ShowDialog()
        End With
    End Sub

    Friend Sub Get_Data_To_GridView2()
        ' The query runs only while the compensation panel checkbox is ticked, so clicks with the
        ' panel hidden leave DataGridView2 unchanged.
        If CheckBox_show_com.Checked Then
            Dim em_id As String = EM_id_select
            ' Records are listed in the Row_Order of their compensation type, one row per record,
            ' without summing.
            M_cd.Sql = $"SELECT 
                tc.Row_Order,             
                tcr.RecordID,
                tcr.Em_ID,
                em.Em_Name,
                tc.Detail,
                tcr.Amount,
                tcr.Remark
            FROM 
                TB_Emproyee_compensation_record tcr
            INNER JOIN 
                TB_Emproyee_compensation tc ON tcr.Compensation_ID = tc.Compensation_ID
            INNER JOIN 
                TB_Emproyee em ON tcr.Em_ID = em.Em_ID
            WHERE tcr.Em_ID = '{SqlText(em_id)}'
            ORDER BY 
                tc.Row_Order;"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            With DataGridView2
                .Rows.Clear()
                ' The name label is set even when the employee has no records, so an empty grid
                ' still shows whose list it is.
                txt_em_name_shows.Text = "ชื่อพนง. " & Em_Name_select
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("Detail").ToString()
                        .Rows(i).Cells(2).Value = dt.Rows(i)("Remark").ToString()
                        .Rows(i).Cells(3).Value = FormatDoubleSafe(dt.Rows(i)("Amount"))
                    Next
                End If
            End With
        End If
        ' Runs whether or not the checkbox is ticked.
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Private Function FormatDoubleSafe(value As Object) As String
        ' Null amounts show as 0 without decimals, while numbers get thousands separators and two
        ' decimals, for example 1234.5 becomes 1,234.50.
        If IsDBNull(value) Then
            Return "0"
        Else
            Return CDbl(value).ToString("#,##0.00")
        End If
    End Function

    Private Function Generate_ReportSql(condition As String) As String
        ' Each employee is left-joined to their compensation records, giving one row per record,
        ' plus a single row with null details and Amount_Display 0 for an employee without
        ' records. The outer alias em names the first CTE, so conditions may use em.category_name.
        ' The condition is inserted as given, so callers must escape any values they put in it.
        Return $"
        WITH emproyee AS (
            SELECT 
                        em.Em_ID,
                        em.category_id,
						cat.category_name,
                        em.Em_Name,
                        em.Em_Phone,
                        em.Em_Email,
                        em.Em_ad1,
                        em.Em_ad2,
                        em.Em_ad3,
                        em.Em_ad4,
                        em.Em_ad5,
                        em.Em_ad6,
                        em.Em_ad7
            FROM 
                TB_Emproyee em
				LEFT JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
        ),
        emdetail AS (
            SELECT 
                tcr.RecordID,
                tcr.Em_ID,
                tc.Detail,
                tcr.Amount,
                tcr.Remark
            FROM 
                TB_Emproyee_compensation_record tcr
            INNER JOIN 
                TB_Emproyee_compensation tc 
                ON tcr.Compensation_ID = tc.Compensation_ID
        )
        SELECT 
            *,
            ISNULL(emd.Amount, 0) AS Amount_Display
        FROM 
            emproyee em
        LEFT JOIN 
            emdetail emd 
            ON em.Em_ID = emd.Em_ID
        WHERE {condition};
    "
    End Function

    Private Sub Btn_print_com_Click(sender As Object, e As EventArgs) Handles Btn_print_com.Click
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' สร้าง SQL
        Dim em_id As String = EM_id_select
        ' Filters the report to the employee stored by the last grid click.
        Dim condition As String = "em.Em_ID='" & SqlText(em_id) & "'"
        Dim sqlCommand As String = Generate_ReportSql(condition)

        Dim frmPrintPreview = frm_Repot_Print_Preview
        Dim report = New print_compensation_em()
        Dim sqlDataSource = New Telerik.Reporting.SqlDataSource()
        ' An empty setting selects Cn_Report; any other value selects Cn_Report2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = M_cnreport.Cn_Report
        Else
            sqlDataSource.ConnectionString = M_cnreport.Cn_Report2
        End If

        ' The report runs this SQL through its own data source when it renders, so the query
        ' result is not loaded here.
        sqlDataSource.SelectCommand = sqlCommand

        ' ดึงข้อมูลร้านค้า
        M_cd.Sql = "SELECT * FROM tb_Shop"
        Dim dt_In_S As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Only the first row of tb_Shop is read, and it supplies the shop name, address and phone
        ' in the report header.
        report.txt_shop_name.Value = dt_In_S.Rows(0)("Shop_Name").ToString()
        report.txt_shop_add.Value = dt_In_S.Rows(0)("Shop_Address").ToString() & " " &
                dt_In_S.Rows(0)("Shop_Address2").ToString() & " " &
                dt_In_S.Rows(0)("Shop_Phone").ToString()
        ' If the logo cannot be read or decoded, the report is shown without it.
        Try
            Dim imageData As Byte() = dt_In_S.Rows(0)("Pic")
            report.PictureBox1.Value = Image.FromStream(New MemoryStream(imageData))
        Catch ex As Exception

        End Try


        ' ส่งออกรายงาน
        report.DataSource = sqlDataSource

        ' RefreshReport is called before ShowDialog so the viewer renders the new source while the
        ' preview is shown.
        frmPrintPreview.ReportViewer_PrintPreview.ReportSource = report
        frmPrintPreview.ReportViewer_PrintPreview.RefreshReport()
        frmPrintPreview.ShowDialog()
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' สร้าง SQL สำหรับเงื่อนไข
        Dim condition As String = "(em.Em_Name LIKE '%" & SqlText(Txt_Search.Text) & "%' OR em.Em_Phone LIKE '%" & SqlText(Txt_Search.Text) & "%')"
        If Not Combo_Division.Text = "ทั้งหมด" Then
            condition &= " AND em.category_name='" + SqlText(Combo_Division.Text) + "'"
        End If
        Dim sqlCommand As String = Generate_ReportSql(condition)

        ' สร้าง SQL และข้อมูลรายงาน
        Dim frmPrintPreview = frm_Repot_Print_Preview
        ' The same shop header, connection choice and preview steps as the per-employee report
        ' follow, but with the list filter and a different report class.
        Dim report = New Report_compensation_em_detail()
        Dim sqlDataSource = New Telerik.Reporting.SqlDataSource()

        ' ตรวจสอบการตั้งค่า Connection String
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = M_cnreport.Cn_Report
        Else
            sqlDataSource.ConnectionString = M_cnreport.Cn_Report2
        End If

        sqlDataSource.SelectCommand = sqlCommand

        ' ดึงข้อมูลร้านค้า
        M_cd.Sql = "SELECT * FROM tb_Shop"
        Dim dt_In_S As DataTable = M_cd.cmd_excuteTeDataTable()
        report.txt_shop_name.Value = dt_In_S.Rows(0)("Shop_Name").ToString()
        report.txt_shop_add.Value = dt_In_S.Rows(0)("Shop_Address").ToString() & " " &
                dt_In_S.Rows(0)("Shop_Address2").ToString() & " " &
                dt_In_S.Rows(0)("Shop_Phone").ToString()
        Try
            Dim imageData As Byte() = dt_In_S.Rows(0)("Pic")
            report.PictureBox1.Value = Image.FromStream(New MemoryStream(imageData))
        Catch ex As Exception

        End Try


        ' ส่งออกรายงาน
        report.DataSource = sqlDataSource

        frmPrintPreview.ReportViewer_PrintPreview.ReportSource = report
        frmPrintPreview.ReportViewer_PrintPreview.RefreshReport()
        frmPrintPreview.ShowDialog()
    End Sub

End Class
