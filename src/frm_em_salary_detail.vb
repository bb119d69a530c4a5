' Lists salary bill lines for a date range in a grid and can print them as a report. Load sets the
' date pickers to the current month, styles the grid and fills the two filter combos. The first
' Activated event then runs Get_Data_To_GridView1. That method builds a WHERE clause from the
' pickers, the search box and the combos, queries through M_cd, and writes one grid row per result
' plus a bold totals row. Btn_Print_Click rebuilds the same filter into a wider SELECT and hands
' it to a Telerik report shown in a preview dialog.
Imports DevExpress.XtraEditors

Public Class frm_em_salary_detail
    ''' <summary>
    ''' Guards the Activated handler. After a load that succeeds it returns to False, so each later
    ''' activation reloads the grid. After a failed load it stays True, so reactivating the form
    ''' does not repeat the query.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_em_salary_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range defaults to the whole current month, as computed by M_gn from today.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment =
                DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Nothing here creates columns, so they must already exist when Load runs. Column 0 is
            ' hidden and column 1 gets the running row number, so these indexes must match the
            ' fill loop below.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
        End With
        Get_combo()
    End Sub

    Private Sub Get_combo()

        ' Clearing first keeps a repeat call from duplicating items. The third item is the value
        ' that both query builders treat as no type filter.
        Combo_Type.Items.Clear()
        Combo_Type.Items.Add("รายการเงินได้")
        Combo_Type.Items.Add("รายการเงินหัก")
        Combo_Type.Items.Add("ทั้งหมด")
        Combo_Type.Text = "ทั้งหมด"

        'get_data combo Division
        M_cd.Sql = "SELECT Distinct cat.category_name 
            FROM TB_Emproyee AS em
            INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
            ORDER BY cat.category_name ASC"
        ' M_cd fills the list from the distinct category names in the SELECT just set. The
        ' catch-all item is appended after them, so it sits last.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Division)
        Combo_Division.Items.Add("ทั้งหมด")
        Combo_Division.Text = "ทั้งหมด"


    End Sub

    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, passes, so the selection
        ' set in Get_combo during Load does not start a query.
        If Not Combo_Type.ContainsFocus Then Exit Sub
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged

        ' Same focus check as the type combo, so the Text assignment in Get_combo does not start a
        ' query.
        If Not Combo_Division.ContainsFocus Then Exit Sub
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Marking it handled stops the key from going on to the text box before
        ' the grid reloads.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal without ending
    ''' it; for example ab'c becomes ab''c.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Rebuilds the grid from the current filter controls. Being Friend, it can also be called from
    ''' outside the form.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()

        Try
            Cursor.Current = Cursors.WaitCursor

            ' สร้างเงื่อนไข WHERE
            Dim whereClause As String =
                "bil.sr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
                "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

            ' Each filter adds an AND term only when set. For example, search x, type at the
            ' catch-all and division A give: date range AND (em.Em_Name LIKE '%x%' OR
            ' bils.M_detail LIKE '%x%') AND cat.category_name = 'A'.
            If Not String.IsNullOrEmpty(Txt_Search.Text) Then
                whereClause &= " AND (em.Em_Name LIKE '%" & SqlText(Txt_Search.Text) & "%'" &
                               " OR bils.M_detail LIKE '%" & SqlText(Txt_Search.Text) & "%')"
            End If
            If Combo_Type.Text <> "ทั้งหมด" Then
                whereClause &= " AND bils.M_type = '" & SqlText(Combo_Type.Text) & "'"
            End If
            If Combo_Division.Text <> "ทั้งหมด" Then
                whereClause &= " AND cat.category_name = '" & SqlText(Combo_Division.Text) & "'"
            End If

            ' SQL ดึงข้อมูล
            Dim sql As String = whereClause
            ' Because of the inner joins, a bill appears only if it has sub lines, an employee and
            ' that employee's category. Ordering by bill and then line type keeps each bill's
            ' lines together.
            M_cd.Sql = String.Format("SELECT 
                bil.bil_id, 
                bil.sr_date, 
                bil.sr_dateF_cycle, 
                bil.sr_dateT_cycle, 
                (FORMAT(bil.sr_dateF_cycle, 'dd', 'TH') + '-' + FORMAT(bil.sr_dateT_cycle, 'dd MMM yy', 'TH')) AS cycle_monthTH,
                FORMAT(bil.sr_payment_date, 'dd MMM yy', 'TH') AS sr_payment_dateTH,
                bils.M_type, 
                bils.M_detail, 
                bils.M_income, 
                bils.M_paid, 
                bils.M_balance,
                em.Em_ID, 
                em.Em_Name, 
                em.Em_BookName, 
                em.Em_BookNumber, 
                em.Em_BankName,
                cat.category_name
            FROM TB_Emproyee_salary_bil bil
            INNER JOIN TB_Emproyee_salary_sub bils ON bil.bil_id = bils.bil_id
            INNER JOIN TB_Emproyee em              ON bil.Em_id = em.Em_ID
            INNER JOIN TB_Emproyee_Category cat    ON em.category_id = cat.category_id
            WHERE {0}
            ORDER BY 
                bil.bil_id, 
                bils.M_type;", sql)

            ' Any failure here or in the fill loop jumps to the Catch, leaving the grid as far as
            ' it got.
            Dim Dt = CType(M_cd.cmd_excuteTeDataTable, DataTable)

            With DataGridView1
                ' Clearing first means an empty result leaves zero rows and no totals row.
                .Rows.Clear()

                ' Add Dt Data
                If Dt.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt.Rows.Count - 1 Step 1
                        .Rows.Add()

                        .Rows(i).Height = 28
                        ' Numbering is 1-based, so the first data row shows 1.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Dt.Rows(i)("bil_id").ToString
                        ' sr_date is formatted here on the client, while the cycle and payment
                        ' dates arrive already formatted by SQL FORMAT.
                        .Rows(i).Cells(3).Value = Format((Dt.Rows(i)("sr_date")), "dd MMM yy").ToString
                        .Rows(i).Cells(4).Value = Dt.Rows(i)("cycle_monthTH").ToString
                        .Rows(i).Cells(5).Value = Dt.Rows(i)("sr_payment_dateTH").ToString
                        .Rows(i).Cells(6).Value = Dt.Rows(i)("category_name").ToString
                        .Rows(i).Cells(7).Value = Dt.Rows(i)("Em_Name").ToString
                        .Rows(i).Cells(8).Value = Dt.Rows(i)("M_type").ToString
                        .Rows(i).Cells(9).Value = Dt.Rows(i)("M_detail").ToString
                        ' CDbl throws on a DBNull amount, which sends the whole load to the Catch.
                        .Rows(i).Cells(10).Value = CDbl(Dt.Rows(i)("M_income")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Value = CDbl(Dt.Rows(i)("M_paid")).ToString("#,##0.00")
                        .Rows(i).Cells(12).Value = CDbl(Dt.Rows(i)("M_balance")).ToString("#,##0.00")

                        ' สีตามประเภท
                        If Dt.Rows(i)("M_type").ToString = "รายการเงินได้" Then
                            .Rows(i).Cells(8).Style.ForeColor = Color.Green
                        Else
                            .Rows(i).Cells(8).Style.ForeColor = Color.Red
                        End If
                        .Rows(i).Cells(10).Style.ForeColor = Color.Green
                        .Rows(i).Cells(11).Style.ForeColor = Color.Red
                        .Rows(i).Cells(12).Style.ForeColor = Color.Blue

                    Next

                    ' ยอดรวม
                    Dim Sum1 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 10))
                    Dim Sum2 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 11))
                    Dim Sum3 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 12))
                    Dim formatString As String = "#,##0.00"

                    ' The totals row's index equals the row count before Add; for example, 5 data
                    ' rows put the totals at index 5.
                    Dim newRowIndex As Integer = .Rows.Count
                    .Rows.Add(1)
                    .Rows(newRowIndex).Height = 25
                    .Rows(newRowIndex).Cells(9).Value = "ยอดรวม"
                    .Rows(newRowIndex).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(newRowIndex).Cells(10).Value = Format(Sum1, formatString)
                    .Rows(newRowIndex).Cells(11).Value = Format(Sum2, formatString)
                    .Rows(newRowIndex).Cells(12).Value = Format(Sum3, formatString)
                    .Rows(newRowIndex).Cells(10).Style.ForeColor = Color.Green
                    .Rows(newRowIndex).Cells(11).Style.ForeColor = Color.Red
                    .Rows(newRowIndex).Cells(12).Style.ForeColor = Color.Blue

                    ' Column 0 is hidden, so bolding starts at column 1.
                    For col As Integer = 1 To .Columns.Count - 1
                        .Rows(newRowIndex).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                End If
            End With

            ' More than one row means at least one data row plus the totals row. An empty result
            ' leaves zero rows, so printing is disabled.
            If DataGridView1.Rows.Count > 1 Then
                Btn_Print.Enabled = True
            Else
                Btn_Print.Enabled = False
            End If
            ' Reset only on success, so the next Activated reloads; after an error the flag stays
            ' True.
            LoadErrorShown = False

        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Sits after the Try, so it runs on both success and failure.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor

        ' The grid is refreshed first, but the report runs its own query, built below from the
        ' same controls.
        Get_Data_To_GridView1()

        ' F is the form's default instance, so each print reuses the same preview form.
        Dim F = frm_Repot_Print_Preview
        ' สร้างเงื่อนไข WHERE
        Dim whereClause As String =
            "bil.sr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
            "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' This WHERE builder repeats the one in Get_Data_To_GridView1, so the two must change
        ' together or the report and the grid will disagree.
        If Not String.IsNullOrEmpty(Txt_Search.Text) Then
            whereClause &= " AND (em.Em_Name LIKE '%" & SqlText(Txt_Search.Text) & "%'" &
                           " OR bils.M_detail LIKE '%" & SqlText(Txt_Search.Text) & "%')"
        End If
        If Combo_Type.Text <> "ทั้งหมด" Then
            whereClause &= " AND bils.M_type = '" & SqlText(Combo_Type.Text) & "'"
        End If
        If Combo_Division.Text <> "ทั้งหมด" Then
            whereClause &= " AND cat.category_name = '" & SqlText(Combo_Division.Text) & "'"
        End If

        ' SQL ดึงข้อมูล
        Dim sql As String = whereClause
        ' Same joins, filter and order as the grid query, plus extra employee columns for the
        ' report.
        M_cd.Sql = String.Format("SELECT 
                bil.bil_id, 
                bil.sr_date, 
                bil.sr_dateF_cycle, 
                bil.sr_dateT_cycle, 
                (FORMAT(bil.sr_dateF_cycle, 'dd', 'TH') + '-' + FORMAT(bil.sr_dateT_cycle, 'dd MMM yy', 'TH')) AS cycle_monthTH,
                FORMAT(bil.sr_payment_date, 'dd MMM yy', 'TH') AS sr_payment_dateTH,
                bils.M_type, 
                bils.M_detail, 
                bils.M_income, 
                bils.M_paid, 
                bils.M_balance,
                em.Em_ID, 
                em.Em_Name,
				em.Em_ad1, em.Em_ad2, em.Em_ad3, em.Em_ad4, em.Em_ad5, 
				em.Em_ad6, em.Em_ad7, em.Em_Phone, em.Em_Email, 
				em.Em_Remark, 
				em.Em_status,
                em.Em_BookName, 
                em.Em_BookNumber, 
                em.Em_BankName,
                cat.category_name
            FROM TB_Emproyee_salary_bil bil
            INNER JOIN TB_Emproyee_salary_sub bils ON bil.bil_id = bils.bil_id
            INNER JOIN TB_Emproyee em              ON bil.Em_id = em.Em_ID
            INNER JOIN TB_Emproyee_Category cat    ON em.category_id = cat.category_id
            WHERE {0}
            ORDER BY bil.bil_id, bils.M_type;", sql)

        Dim rpts As New Report_salary
        Dim Sdata As New Telerik.Reporting.SqlDataSource
        ' An empty setting selects Cn_Report and anything else selects Cn_Report2. The
        ' SelectCommand is the same in both cases.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Sdata.ConnectionString = M_cnreport.Cn_Report
            Sdata.SelectCommand = M_cd.Sql
        Else
            Sdata.ConnectionString = M_cnreport.Cn_Report2
            Sdata.SelectCommand = M_cd.Sql
        End If

        rpts.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")

        ' M_cd.Sql is overwritten here only after its report text was copied into Sdata, so this
        ' order must be kept.
        M_cd.Sql = String.Format("select * from tb_Shop")
        Dim Dt1 = CType(M_cd.cmd_excuteTeDataTable, DataTable)
        ' Only the first tb_Shop row is read. An empty table throws here, outside any Try.
        rpts.txt_shop_name.Value = Dt1.Rows(0)("Shop_Name").ToString
        rpts.txt_shop_add.Value = Dt1.Rows(0)("Shop_Address").ToString &
                                       " " & Dt1.Rows(0)("Shop_Address2").ToString &
                                       " " & Dt1.Rows(0)("Shop_Phone").ToString
        Try
            ' A null or non-image Pic is caught by the empty Catch, and the picture is left unset.
            Dim pic As Byte() = DirectCast(Dt1.Rows(0)("Pic"), Byte())
            Dim GetIma = Image.FromStream(New System.IO.MemoryStream(pic))
            rpts.PictureBox1.Value = GetIma
        Catch ex As Exception
        End Try

        ' The report reads its rows through Sdata when the viewer refreshes. ShowDialog blocks
        ' until the preview closes.
        rpts.DataSource = Sdata
        F.ReportViewer_PrintPreview.ReportSource = rpts
        F.ReportViewer_PrintPreview.RefreshReport()
        F.ShowDialog()

    End Sub

End Class
