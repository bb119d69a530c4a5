' Lets the user pick a source house and copy its budget lines into a destination house whose ID
' the caller places in to_homeid. Load fills the project filter and calls getdata_GridControl1.
' That method builds a filtered query of per-house budget totals plus one summary row per project,
' binds it, and rebuilds the grid columns and a per-row select button on every call. The search
' box, the combo and the search button all reload through that same method. Clicking a row's
' button runs SelectButton_Click, which copies only the lines the destination lacks, refreshes
' frm_Home_budget and closes the form; FormClosing then clears both IDs.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frm_Home_cost_form_home
    ''' <summary>
    ''' Source house ID. It is set only in SelectButton_Click from the H_ID of the focused row, and
    ''' cleared when the form closes.
    ''' </summary>
    Public form_homeid As String = "" 'ต้นทาง
    ''' <summary>
    ''' Destination house ID. Apart from the reset on close, nothing in this class assigns it, so it
    ''' must be set before a select button is clicked; the name lookup, the duplicate check and
    ''' every insert use it.
    ''' </summary>
    Public to_homeid As String = "" 'ปลายทาง

    Private Sub frm_Home_cost_form_home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Up to 200 distinct project names fill the combo. The "all" entry is then appended after
        ' them and selected, so the first load is unfiltered.
        M_cd.Sql = "SELECT DISTINCT TOP(200) PJ_Name FROM TB_Project ORDER BY PJ_Name"
        M_cd.cmd_excuteComboBoxAndListBox(ComboProjectName)
        ComboProjectName.Items.Add("ทั้งหมด")
        ComboProjectName.Text = "ทั้งหมด"

        ' The query is skipped when the grid already holds rows.
        Dim view As GridView = CType(GridControl1.MainView, GridView)
        If view.RowCount = 0 Then
            getdata_GridControl1()
        End If
    End Sub

    ' ฟังก์ชั่นตอนปิดฟอร์ม
    Private Sub frm_Home_cost_form_home_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clearing both IDs stops a later use of the form from starting with the previous source
        ' and destination.
        form_homeid = ""
        to_homeid = ""

    End Sub


    Private Sub ComboProjectName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProjectName.SelectedIndexChanged
        ' The focus check means only a user's pick reloads the grid. A change of selection made
        ' from code while the combo lacks focus, such as setting the text in Load, does not start
        ' an extra query.
        If ComboProjectName.Focused Then
            getdata_GridControl1()
        End If

    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' The reload is passed as a callback with a fixed key and a 1500 ms value instead of being
        ' called directly, unlike the search button, which reloads at once.
        M_gn.StartDelayedAction("frm_Home_cost_SearchControl1", 1500, Sub()
                                                                          getdata_GridControl1()
                                                                      End Sub)
    End Sub


    ''' <summary>
    ''' Turns the search text and the combo choice into SQL conditions, runs the query, and binds
    ''' the result. Column captions, widths, grouping, handlers and the select button are all
    ''' reapplied on each call, so each step below guards against duplicating what an earlier call
    ''' created.
    ''' </summary>
    Friend Sub getdata_GridControl1()
        Cursor.Current = Cursors.WaitCursor
        ' The cleaned text decides whether the text condition exists and also supplies the
        ' parameter value, so the two always agree.
        Dim input_text As String = M_gn.CleanTextinput(SearchControl1.Text)
        Dim search_condition1 As String = ""

        ' Where_condition1 คือการค้นหา จากช่องค้นหา
        If Not String.IsNullOrEmpty(input_text) Then
            ' The single @search parameter is used three times. Its value is wrapped in %, so "A1"
            ' becomes "%A1%" and matches anywhere in the project name, house name or detail.
            search_condition1 = "(PJ_Name LIKE @search OR H_Name LIKE @search OR H_Detail LIKE @search)"
        End If

        Dim search_condition2 As String = ""
        ' search_condition2 คือการค้นหา จาก combo
        If Not String.IsNullOrEmpty(ComboProjectName.Text) AndAlso ComboProjectName.Text <> "ทั้งหมด" Then
            ' No project condition is added when the combo is empty or shows the "all" entry.
            search_condition2 = "PJ_Name = @pj_name"
        End If

        ' "1 = 1" keeps the WHERE clause valid when neither filter is set. With text "A1" and
        ' project "P1" it becomes the LIKE group joined by AND to PJ_Name = @pj_name.
        Dim where_condition As String = "1 = 1"

        If Not String.IsNullOrEmpty(search_condition1) And Not String.IsNullOrEmpty(search_condition2) Then
            where_condition = search_condition1 & " AND " & search_condition2
        ElseIf Not String.IsNullOrEmpty(search_condition1) Then
            where_condition = search_condition1
        ElseIf Not String.IsNullOrEmpty(search_condition2) Then
            where_condition = search_condition2
        End If


        ' Built exactly like where_condition and placed into the summary_row CTE. This way each
        ' project's total adds up only the houses that pass the same filter as the detail rows.
        Dim where_condition_total As String = "1 = 1"

        If Not String.IsNullOrEmpty(search_condition1) And Not String.IsNullOrEmpty(search_condition2) Then
            where_condition_total = search_condition1 & " AND " & search_condition2
        ElseIf Not String.IsNullOrEmpty(search_condition1) Then
            where_condition_total = search_condition1
        ElseIf Not String.IsNullOrEmpty(search_condition2) Then
            where_condition_total = search_condition2
        End If


        ' tbl_home pairs each house with its project. Total_cost sums per house the quantity and
        ' qty*price + qty*priceS, treating NULL as 0; for example, qty 2, price 100 and priceS 50
        ' give 2 and 300. The LEFT JOIN keeps houses that have no budget lines, with NULL totals.
        ' summary_row adds one row per project marked IsTotalRow 1, and ordering by PJ_Name,
        ' IsTotalRow, H_Name puts each total after its houses. {0} and {1} receive the two
        ' conditions.
        M_cd.Sql = String.Format("
            WITH tbl_home AS ( 
                SELECT 
                    pj.PJ_ID,
                    PJ_Name,
                    H_ID,
                    H_Name,
                    H_Detail
                FROM TB_Project pj 
                INNER JOIN TB_Home h ON pj.PJ_ID = h.PJ_ID
            ),
            Total_cost AS (
                SELECT  
                    H_ID,
					SUM(COALESCE(HS_P_Qty, 0)) AS sum_qty_budget,
                    SUM(COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_Price, 0) + 
                    COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_PriceS, 0)) AS total_budget
                FROM tbl_home_budget
                GROUP BY H_ID
            ),
            main_result AS (
                SELECT 
                    h.PJ_ID,
                    h.PJ_Name,
                    h.H_ID,
                    h.H_Name,
                    h.H_Detail,
                    tc.sum_qty_budget,
                    tc.total_budget
                FROM tbl_home h 
                LEFT JOIN Total_cost tc ON h.H_ID = tc.H_ID
            ),
            summary_row AS (
                SELECT 
                    PJ_ID,
                    PJ_Name,
                    NULL AS H_ID,
                    NULL AS H_Name,
                    'ยอดรวม' AS H_Detail,
                    SUM(sum_qty_budget) AS sum_qty_budget,
                    SUM(total_budget) AS total_budget,
                    1 AS IsTotalRow
                FROM main_result 
                WHERE {1}
                GROUP BY PJ_ID, PJ_Name
            )
            SELECT 
                PJ_ID,
                PJ_Name,
                H_ID,
                H_Name,
                H_Detail,
                sum_qty_budget,
                total_budget,
                0 AS IsTotalRow
            FROM main_result 
            WHERE {0}
            UNION ALL
            SELECT 
                PJ_ID,
                PJ_Name,
                H_ID,
                H_Name,
                H_Detail,
                sum_qty_budget,
                total_budget,
                IsTotalRow
            FROM summary_row 
        ORDER BY PJ_Name, IsTotalRow, H_Name;
        ", where_condition, where_condition_total)


        ' The grid is emptied first, so a failed or empty query leaves it blank rather than
        ' showing the previous result.
        GridControl1.DataSource = Nothing
        Dim dt As DataTable = New DataTable()
        Try
            M_cd.connect()
            ' The connection is M_cd.Cn when the setting is empty and M_cd.Cn2 otherwise.
            Using cmd As New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                ' Each parameter is added only when its placeholder is in the SQL text, keeping
                ' the parameters in step with the conditions chosen above.
                If Not String.IsNullOrEmpty(search_condition1) Then
                    cmd.Parameters.AddWithValue("@search", "%" & input_text & "%")
                End If
                If Not String.IsNullOrEmpty(search_condition2) Then
                    cmd.Parameters.AddWithValue("@pj_name", ComboProjectName.Text)
                End If
                Using da As New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
        Catch ex As Exception
            ' Setting dt to Nothing after an error makes the check below skip all grid setup.
            dt = Nothing
            M_cd.msg_confirm("พบปัญหาระหว่างโหลดข้อมูล ! " & ex.Message, "แจ้งเตือน")
        End Try

        ' All column setup sits inside this check, so an empty result leaves the grid with no data
        ' source and unchanged columns.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt

            Dim view As GridView = CType(GridControl1.MainView, GridView)
            view.OptionsFind.AlwaysVisible = False
            view.OptionsFind.AllowFindPanel = False

            ' The check keeps later reloads from inserting a second row-number column.
            If view.Columns("RowNumber") Is Nothing Then
                Dim row As New GridColumn()
                row.Caption = "ลำดับ"
                row.FieldName = "RowNumber"
                row.VisibleIndex = 0
                row.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                row.OptionsColumn.AllowEdit = False
                view.Columns.Insert(0, row)
            End If


            ' Auto width is turned off so the fixed width ranges set below take effect.
            view.OptionsView.ColumnAutoWidth = False

            If view.Columns("RowNumber") IsNot Nothing Then
                With view.Columns("RowNumber")
                    .Width = 40
                    .MinWidth = 30
                    .MaxWidth = 60
                End With
            End If

            With view.Columns("H_Name")
                .Width = 80
                .MinWidth = 60
                .MaxWidth = 100
            End With

            With view.Columns("H_Detail")
                .Width = 200
                .MinWidth = 150
                .MaxWidth = 250
            End With


            ' Removing the handler before adding it keeps it attached only once across repeated
            ' reloads.
            RemoveHandler view.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            AddHandler view.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData

            ' The project is shown as a group row instead of a column. GroupFormat "{1}" makes the
            ' group row show only the project name.
            view.Columns("PJ_ID").Visible = False
            view.Columns("H_ID").Visible = False
            view.Columns("PJ_Name").Visible = False
            view.Columns("IsTotalRow").Visible = False
            view.Columns("PJ_Name").GroupIndex = 0
            view.GroupFormat = "{1}"

            view.Columns("PJ_Name").Caption = "ชื่อโครงการ"
            view.Columns("H_Name").Caption = "ชื่อบ้าน"
            view.Columns("H_Detail").Caption = "รายละเอียด"
            view.Columns("sum_qty_budget").Caption = "งบจำนวน"
            view.Columns("total_budget").Caption = "งบประมาณราคา"

            view.Columns("sum_qty_budget").AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            view.Columns("total_budget").AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            view.Columns("sum_qty_budget").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            view.Columns("sum_qty_budget").DisplayFormat.FormatString = "{0:N0}"
            view.Columns("total_budget").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            view.Columns("total_budget").DisplayFormat.FormatString = "{0:N2}"

            view.Appearance.Row.Font = New Font("Tahoma", 10)
            view.Appearance.HeaderPanel.Font = New Font("Tahoma", 10, FontStyle.Regular)
            view.OptionsView.ShowGroupPanel = False
            view.OptionsFind.AlwaysVisible = False
            ' Groups are expanded only while a text or project filter is active; otherwise they
            ' keep their default state.
            If Not String.IsNullOrEmpty(input_text) OrElse ComboProjectName.Text <> "ทั้งหมด" Then
                view.ExpandAllGroups()
            End If

            If view IsNot Nothing Then
                ' Turning sorting off on every column keeps the SQL order, so each project's total
                ' row stays below its houses.
                For Each Column As GridColumn In view.Columns
                    Column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If

            ' The select column is removed and rebuilt on each reload, so exactly one exists.
            If view.Columns("SelectButton") IsNot Nothing Then
                view.Columns.Remove(view.Columns("SelectButton"))
            End If

            Dim SelectColumn_mainqty As New GridColumn()
            SelectColumn_mainqty.Caption = "เลือกข้อมูลนี้"
            SelectColumn_mainqty.FieldName = "SelectButton"
            SelectColumn_mainqty.UnboundType = DevExpress.Data.UnboundColumnType.String
            SelectColumn_mainqty.Visible = True
            SelectColumn_mainqty.Width = 110
            SelectColumn_mainqty.OptionsColumn.AllowEdit = True
            view.Columns.Add(SelectColumn_mainqty)


            ' Every column except the select column is read-only; that column must stay editable
            ' for its button to receive clicks.
            For Each Column As GridColumn In view.Columns
                If Column.FieldName <> "SelectButton" Then
                    Column.OptionsColumn.AllowEdit = False
                End If
            Next


            ' The first ButtonEdit repository item found is removed before a new one is added, so
            ' reloads do not pile up items.
            For Each item As DevExpress.XtraEditors.Repository.RepositoryItem In GridControl1.RepositoryItems
                If TypeOf item Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(item)
                    Exit For
                End If
            Next

            Dim repositoryItemButtonEdit_SelectColumn_mainqty As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
            ' Disabling the text editor makes the cell show only the button.
            repositoryItemButtonEdit_SelectColumn_mainqty.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Caption = "เลือกข้อมูลนี้"
            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Width = 100

            SelectColumn_mainqty.Width = 110

            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Appearance.ForeColor = Color.Blue  ' กำหนดสีของปุ่ม
            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold)
            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Appearance.Options.UseFont = True
            repositoryItemButtonEdit_SelectColumn_mainqty.Buttons(0).Appearance.Options.UseForeColor = True  ' ให้ใช้สีของปุ่ม
            AddHandler repositoryItemButtonEdit_SelectColumn_mainqty.ButtonClick, AddressOf SelectButton_Click


            GridControl1.RepositoryItems.Add(repositoryItemButtonEdit_SelectColumn_mainqty)
            ' The column is tied to its editor only after the editor is registered with the grid.
            SelectColumn_mainqty.ColumnEdit = repositoryItemButtonEdit_SelectColumn_mainqty
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the unbound row-number column. It uses the data-source index plus 1, so the first row
    ''' shows 1. Numbers follow the query order and not the on-screen position, and total rows are
    ''' numbered too.
    ''' </summary>
    Private Sub gridView_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub

    Private Sub SelectButton_Click(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
        Dim view As GridView = CType(GridControl1.MainView, GridView)

        ' A negative handle, such as the one a group row has, ends the method without action.
        Dim rowIndex As Integer = view.FocusedRowHandle
        If rowIndex < 0 Then Exit Sub

        ' On a summary row H_ID is DBNull and becomes "". The lookups then find nothing, and the
        ' empty-source message below is shown.
        Dim buttonValue_H_id = view.GetRowCellValue(rowIndex, "H_ID").ToString()

        form_homeid = buttonValue_H_id 'ไอดี ตัวบ้าน ต้นทาง

        Dim totalCopied As Integer = 0

        ' Both names are fetched only for the confirmation text; a house that is not found shows
        ' as an empty name.
        M_cd.Sql = "SELECT H_Name FROM TB_Home WHERE H_ID = '" & form_homeid & "'"
        Dim from_home As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim from_homename As String = If(from_home.Rows.Count > 0, from_home.Rows(0)("H_Name").ToString(), "")

        M_cd.Sql = "SELECT H_Name FROM TB_Home WHERE H_ID = '" & to_homeid & "'"
        Dim to_home As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim to_homename As String = If(to_home.Rows.Count > 0, to_home.Rows(0)("H_Name").ToString(), "")

        ' Answering No exits before anything is written.
        If M_cd.confirm("คุณต้องการคัดลอกข้อมูลจาก " & from_homename & " ไปยัง " & to_homename & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' ดึงข้อมูลรายการต้นทาง
        M_cd.Sql = "SELECT HS_P_ID, HS_P_Qty, HS_P_Price, HS_P_PriceS FROM dbo.tbl_home_budget WHERE H_ID = '" & form_homeid & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' With no source lines, the form shows a message and stays open.
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการข้อมูลต้นทาง !", "แจ้งเตือน")
            Exit Sub
        End If

        Try

            ' Each source line is inserted only when the destination has no line with the same
            ' HS_P_ID, so existing destination lines are never changed. For example, source A, B,
            ' C and destination B insert A and C, and the count is 2.
            For Each row As DataRow In dt.Rows
                Dim hs_p_id As String = row("HS_P_ID").ToString()

                ' ตรวจรายการซ้ำ
                M_cd.Sql = "SELECT COUNT(*) FROM tbl_home_budget WHERE H_ID='" & to_homeid & "' AND HS_P_ID='" & hs_p_id & "'"

                If M_cd.cmd_excuteScalar() = 0 Then
                    ' ไม่ใช่รายการซ้ำ → บันทึก
                    M_cd.connect()
                    M_cd.Sql = "INSERT INTO tbl_home_budget (H_ID, HS_P_ID, HS_P_Qty, HS_P_Price, HS_P_PriceS)
                   VALUES (@H_ID, @HS_P_ID, @HS_P_Qty, @HS_P_Price, @HS_P_PriceS)"
                    Using cmd As New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                        cmd.Parameters.AddWithValue("@H_ID", to_homeid)
                        cmd.Parameters.AddWithValue("@HS_P_ID", hs_p_id)
                        cmd.Parameters.AddWithValue("@HS_P_Qty", row("HS_P_Qty"))
                        cmd.Parameters.AddWithValue("@HS_P_Price", row("HS_P_Price"))
                        cmd.Parameters.AddWithValue("@HS_P_PriceS", row("HS_P_PriceS"))
                        ' Only inserts that report an affected row add to the count.
                        If cmd.ExecuteNonQuery() > 0 Then totalCopied += 1
                    End Using
                End If
            Next
        Catch ex As Exception
            ' Rows inserted before the error are not removed here, and the form stays open without
            ' refreshing the budget form.
            M_cd.msg_confirm("พบปัญหาระหว่างคัดลอก !", "แจ้งเตือน")
            Exit Sub
        End Try

        ' refresh ฟอร์ม
        frm_Home_budget.Get_datagridview()
        ' แจ้งผล
        M_cd.msg_confirm("คัดลอกข้อมูลสำเร็จ " & totalCopied & " รายการ", "แจ้งเตือน")
        ' Reached only after the whole loop. By this point the budget form has been refreshed and
        ' the count reported; closing runs FormClosing, which clears both IDs.
        Me.Close()

    End Sub


End Class
