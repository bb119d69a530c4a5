' Lists houses grouped by project in a DevExpress grid, with each house's material quantity and
' cost budget and a total row for each project. Loading fills the project combo and the grid.
' Changing the project, clicking the search button, or typing in the search box re-runs
' getdata_GridControl1, which rebuilds the SQL, rebinds the grid and reconfigures its columns. The
' per-row edit button stores the row's H_ID in HomeID and opens a context menu whose items are
' enabled by permission checks. Those items either load the house into frm_Home_ad for editing or
' delete it with its budget rows. The shared Sql field is assigned right before each cmd_ helper
' call, so that order must stay.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class frm_Home_List
    ''' <summary>
    ''' Fills the combo with up to 200 distinct project names and selects the "all" entry. It
    ''' queries the grid only when the grid is still empty, so if selecting the entry already raised
    ''' SelectedIndexChanged and loaded data, the query does not run twice.
    ''' </summary>
    Private Sub frm_Home_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Sql = "SELECT DISTINCT TOP(200) PJ_Name FROM TB_Project ORDER BY PJ_Name"
        cmd_excuteComboBoxAndListBox(ComboProjectName)
        ' The "all" entry is appended after the project names. getdata_GridControl1 treats it,
        ' like an empty text, as no project filter.
        ComboProjectName.Items.Add("ทั้งหมด")
        ComboProjectName.Text = "ทั้งหมด"
        Dim gridCount = TryCast(GridControl1.MainView, GridView)
        If gridCount.RowCount = 0 Then
            getdata_GridControl1()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Opens the add/edit dialog in add mode. A new ID is generated, the Save caption is blue, and
    ''' status starts as under construction. The status list is cleared and refilled because the
    ''' edit path fills the same list on the same form instance.
    ''' </summary>
    Private Sub Btn_Open_adHome_Click(sender As Object, e As EventArgs) Handles Btn_Open_adHome.Click
        Cursor.Current = Cursors.WaitCursor
        With My.Forms.frm_Home_ad
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .Txt_H_Status.Items.Clear()
            .Txt_H_Status.Items.Add("ก่อสร้าง")
            .Txt_H_Status.Items.Add("สร้างเสร็จ")
            .Txt_H_Status.Text = "ก่อสร้าง"
            .ShowDialog()
        End With
    End Sub

    Private Sub ComboProjectName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProjectName.SelectedIndexChanged
        getdata_GridControl1()
    End Sub
    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Every key press goes through StartDelayedAction under a fixed key with a 1500 ms delay,
        ' instead of querying on each key.
        StartDelayedAction("frm_Home_List_SearchControl1", 1500, Sub()
                                                                     getdata_GridControl1()
                                                                 End Sub)
    End Sub
    ''' <summary>
    ''' Builds the filtered query, binds the result, and then reapplies all grid setup. It runs on
    ''' every reload, so each setup step is written to work whether or not the columns and editors
    ''' already exist.
    ''' </summary>
    Friend Sub getdata_GridControl1()
        Cursor.Current = Cursors.WaitCursor
        ' Quotes are doubled for the SQL literal, so a search for O'Neil is sent as O''Neil.
        Dim Search_Text = CleanTextinput(SearchControl1.Text).Replace("'", "''")
        Dim searchFilter As String = ""
        If Not String.IsNullOrEmpty(Search_Text) Then
            ' Matches the text anywhere in the project name, the house name or the detail.
            searchFilter = "(PJ_Name LIKE '%" & Search_Text & "%' OR H_Name LIKE '%" & Search_Text & "%' OR H_Detail LIKE '%" & Search_Text & "%')"
        End If
        Dim projectFilter As String = ""
        If Not String.IsNullOrEmpty(ComboProjectName.Text) AndAlso ComboProjectName.Text <> "ทั้งหมด" Then
            projectFilter = "PJ_Name = '" & ComboProjectName.Text.Replace("'", "''") & "'"
        End If
        ' "1 = 1" keeps WHERE {0} valid when neither filter is set. For example, search "A" with
        ' project "P1" gives "(PJ_Name LIKE '%A%' OR H_Name LIKE '%A%' OR H_Detail LIKE '%A%') AND
        ' PJ_Name = 'P1'".
        Dim mainWhere As String = "1 = 1"
        If Not String.IsNullOrEmpty(searchFilter) And Not String.IsNullOrEmpty(projectFilter) Then
            mainWhere = searchFilter & " AND " & projectFilter
        ElseIf Not String.IsNullOrEmpty(searchFilter) Then
            mainWhere = searchFilter
        ElseIf Not String.IsNullOrEmpty(projectFilter) Then
            mainWhere = projectFilter
        End If
        ' Built from the same filters as mainWhere, so each project's total row sums exactly the
        ' houses that are listed.
        Dim summaryWhere As String = "1 = 1"
        If Not String.IsNullOrEmpty(searchFilter) And Not String.IsNullOrEmpty(projectFilter) Then
            summaryWhere = searchFilter & " AND " & projectFilter
        ElseIf Not String.IsNullOrEmpty(searchFilter) Then
            summaryWhere = searchFilter
        ElseIf Not String.IsNullOrEmpty(projectFilter) Then
            summaryWhere = projectFilter
        End If
        ' tbl_home keeps only projects that have houses. Total_cost gives per-house sums: qty 10,
        ' price 100 and PriceS 5 give total_budget 10*100 + 10*5 = 1050. The LEFT JOIN keeps
        ' houses that have no budget rows, with NULL sums. summary_row adds one row per project
        ' with IsTotalRow 1 and NULL H_ID. Ordering by PJ_Name and then IsTotalRow puts each total
        ' after its houses.
        Sql = String.Format("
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
                    SUM(COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_Price, 0) + COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_PriceS, 0)) AS total_budget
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
        ", mainWhere, summaryWhere)

        ' Clear เพื่อบังคับให้ GridControl re-bind ข้อมูลใหม่
        GridControl1.DataSource = Nothing
        ' When the result is Nothing or has no rows, the grid stays unbound and all column setup
        ' below is skipped.
        Dim BN_Result = cmd_excutedatatable()
        If BN_Result IsNot Nothing AndAlso BN_Result.Rows.Count > 0 Then
            GridControl1.DataSource = BN_Result
            ' 1. ซ่อนแถบค้นหาด้านบนของ GridView1
            Dim gv = TryCast(GridControl1.MainView, GridView)
            ' The find panel is hidden because SearchControl1 already filters through the SQL
            ' query.
            gv.OptionsFind.AlwaysVisible = False
            gv.OptionsFind.AllowFindPanel = False

            ' 2. เพิ่มคอลัมน์ RowNumber ลำดับ
            If gv.Columns("RowNumber") Is Nothing Then
                ' The RowNumber column is created only when it is absent, so repeated reloads do
                ' not add duplicate columns.
                Dim colRowNumber As New GridColumn()
                colRowNumber.Caption = "ลำดับ"
                colRowNumber.FieldName = "RowNumber"
                colRowNumber.VisibleIndex = 0
                colRowNumber.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                colRowNumber.OptionsColumn.AllowEdit = False
                colRowNumber.Width = 50
                colRowNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                gv.Columns.Insert(0, colRowNumber)
            End If
            ' Removing the handler before adding it keeps exactly one subscription, however many
            ' times the grid reloads.
            RemoveHandler gv.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            AddHandler gv.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            ' 2. จัดการ Column Visibility และ GroupBy 
            gv.Columns("PJ_ID").Visible = False
            ' H_ID stays in the data, though hidden, because BtnEdit_Click reads it from the
            ' focused row.
            gv.Columns("H_ID").Visible = False
            gv.Columns("PJ_Name").Visible = False
            gv.Columns("IsTotalRow").Visible = False
            ' 3. จัดการ GroupBy
            gv.Columns("PJ_Name").GroupIndex = 0
            ' In the group format, {1} is the group value text, so each group header shows only
            ' the project name, without the column caption.
            gv.GroupFormat = "{1}"

            ' 4. จัดการชื่อแสดงหัว Grid
            gv.Columns("PJ_Name").Caption = "ชื่อโครงการ"
            gv.Columns("H_Name").Caption = "ชื่อบ้าน"
            gv.Columns("H_Detail").Caption = "รายละเอียด"
            gv.Columns("sum_qty_budget").Caption = "รวมจำนวนวัสดุ"
            gv.Columns("total_budget").Caption = "รวมงบประมาณต้นทุน"

            ' 5. จัดตำแหน่งหัวตาราง( Column Alignment Settings)
            gv.Columns("sum_qty_budget").AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            gv.Columns("total_budget").AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ' 6. จัดรูปแบบตัวเลข
            gv.Columns("sum_qty_budget").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' N0 shows 1050 as "1,050". N2 below shows the budget as "1,050.00".
            gv.Columns("sum_qty_budget").DisplayFormat.FormatString = "{0:N0}"
            gv.Columns("total_budget").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            gv.Columns("total_budget").DisplayFormat.FormatString = "{0:N2}"

            ' 8. ปรับขนาดตัวอักษร Grid
            gv.Appearance.HeaderPanel.Font = New Font("Tahoma", 9, FontStyle.Bold)
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                ' A new font is assigned to every column, including the RowNumber column added
                ' above.
                column.AppearanceCell.Font = New Font("Tahoma", 10)
            Next

            ' 9. ตั้งค่าต่างๆ GridView
            gv.OptionsBehavior.Editable = False
            gv.OptionsView.ShowGroupPanel = False
            gv.OptionsFind.AlwaysVisible = False
            ' Groups are expanded so the house rows and total rows show without clicking each
            ' project.
            gv.ExpandAllGroups()
            ' ปิดการ Sort คอลัมน์ทั้งหมด
            If gv IsNot Nothing Then
                ' Column sorting is turned off so the SQL order is kept inside each group, with
                ' houses first and the total row last.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                    column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If
            ' The edit column is removed and re-added on each reload, so there is only one, placed
            ' after the data columns.
            If gv.Columns("btn_edit") IsNot Nothing Then
                gv.Columns.Remove(gv.Columns("btn_edit"))
            End If

            Dim btnEdit = New GridColumn()
            btnEdit.Caption = "แก้ไข"
            btnEdit.FieldName = "btn_edit"
            btnEdit.UnboundType = DevExpress.Data.UnboundColumnType.String
            btnEdit.Visible = True
            btnEdit.Width = 40
            gv.Columns.Add(btnEdit)
            ' The view is made editable only so the button cell can receive clicks. The loop below
            ' locks every other column.
            gv.OptionsBehavior.Editable = True
            btnEdit.OptionsColumn.AllowEdit = True
            ' ให้ แก้ไข โดดๆ 
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                ' Every column except btn_edit is read-only, so the data cannot be changed in the
                ' grid.
                If column.FieldName <> "btn_edit" Then
                    column.OptionsColumn.AllowEdit = False
                End If
            Next
            ' === ลบ RepositoryItemButtonEdit เดิมก่อน ===
            For Each item As DevExpress.XtraEditors.Repository.RepositoryItem In GridControl1.RepositoryItems
                ' At most one existing button editor is removed per reload, and one is added
                ' below, so they do not pile up. Exit For is needed because changing a collection
                ' while enumerating it with For Each throws.
                If TypeOf item Is RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(item)
                    Exit For
                End If
            Next
            Dim btnEditEditor = New RepositoryItemButtonEdit()
            ' DisableTextEditor makes the cell act only as a button. Its ButtonClick is routed to
            ' BtnEdit_Click.
            btnEditEditor.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            btnEditEditor.Buttons(0).Caption = "แก้ไข"
            btnEditEditor.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            btnEditEditor.Buttons(0).Appearance.ForeColor = Color.Red
            btnEditEditor.Buttons(0).Appearance.Options.UseForeColor = True
            AddHandler btnEditEditor.ButtonClick, AddressOf BtnEdit_Click
            GridControl1.RepositoryItems.Add(btnEditEditor)
            btnEdit.ColumnEdit = btnEditEditor
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Supplies RowNumber as the data source row index plus one, so the first row returned by the
    ''' query is 1. Total rows are numbered as well, by their position in the query result.
    ''' </summary>
    Private Sub gridView_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub
    ''' <summary>
    ''' Set by BtnEdit_Click and read by the edit and delete menu handlers.
    ''' </summary>
    Private HomeID As String
    Private ProductID As String
    ''' <summary>
    ''' Every time the menu opens, both items are reset to their disabled, restricted captions. Each
    ''' item is then enabled on its own by its permission key.
    ''' </summary>
    Private Sub ContextMenuStrip1_home_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1_home.Opening
        ' แก้ไข global
        Btn_Edit_home.Text = "1. แก้ไขข้อมูลบ้าน(จำกัดสิทธิ์)"
        Btn_Delete_home.Text = "2. ลบข้อมูลบ้าน(จำกัดสิทธิ์)"

        ' ปิดการใช้งานตามเดิม
        Btn_Edit_home.Enabled = False
        Btn_Delete_home.Enabled = False

        ' ตรวจสอบสิทธิ์
        If HasPermission("chk_64") Then
            Btn_Edit_home.Enabled = True
            Btn_Edit_home.Text = "1. แก้ไขข้อมูลบ้าน"
        End If

        If HasPermission("chk_65") Then
            Btn_Delete_home.Text = "2. ลบข้อมูลบ้าน"
            Btn_Delete_home.Enabled = True
        End If
    End Sub
    Private Sub BtnEdit_Click(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim bv_CV = TryCast(GridControl1.MainView, GridView)
        ' A negative handle means no data row is focused, for example a group row, so no menu is
        ' shown.
        Dim focusedRow As Integer = bv_CV.FocusedRowHandle
        If focusedRow < 0 Then Exit Sub
        ' Total rows have a NULL H_ID, and DBNull.ToString() returns "". The check below therefore
        ' shows no menu for them.
        HomeID = bv_CV.GetRowCellValue(focusedRow, "H_ID").ToString()
        ' The menu is shown at the mouse position in screen coordinates.
        Dim TranPoint As New System.Drawing.Point(MousePosition.X, MousePosition.Y)
        If HomeID <> "" Then
            ' แสดง ContextMenuStrip
            ContextMenuStrip1_home.Show(TranPoint)
        End If

    End Sub
    ''' <summary>
    ''' Loads the selected house by HomeID and fills frm_Home_ad in edit mode. Any failure while
    ''' loading or filling the form shows an error message, and the dialog is not opened.
    ''' </summary>
    Private Sub Btn_Edit_home_Click(sender As Object, e As EventArgs) Handles Btn_Edit_home.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            With My.Forms.frm_Home_ad
                Sql = String.Format("SELECT 
	                TPJ.PJ_ID,
	                TPJ.PJ_Name,
	                TH.H_ID,
	                TH.H_Name,
	                TH.H_Detail,
	                TH.H_ad1,
	                TH.H_ad2,
	                TH.H_ad3,
	                TH.H_ad4,
	                TH.H_ad5,
	                TH.H_ad6,
	                TH.H_ad7,
	                TH.H_Post_ID,
	                TH.H_Status,
	                TH.H_Price_Sale,
	                TH.H_Foman,
	                TH.H_Pic,
	                TH.H_Date_Start,
	                TH.H_Date_End,
                    DATEDIFF(DAY, TH.H_Date_Start, TH.H_Date_End) AS Datediff_end,
	                TH.H_Date_Success
                FROM TB_Project TPJ 
	                Inner join TB_Home TH ON TPJ.PJ_ID=TH.PJ_ID 
                Where TH.H_ID='{0}'", HomeID.Replace("'", "''"))
                ' Rows(0) requires the house to exist. With an empty result the index error falls
                ' to the outer Catch.
                Dim DT_homes = cmd_excuteTeDataTable()
                ' เซ็ตข้อมูลต่างๆตามปกติ
                .Txt_Project_ID.Text = DT_homes.Rows(0)("PJ_ID").ToString()
                .Txt_Project_Name.Text = DT_homes.Rows(0)("PJ_Name").ToString()
                .Txt_Home_ID.Text = DT_homes.Rows(0)("H_ID").ToString()
                .Txt_Home_Name.Text = DT_homes.Rows(0)("H_Name").ToString()
                .Lbl_Title.Text = "จัดการข้อมูลอาคารหรือบ้าน ( " & DT_homes.Rows(0)("H_Name").ToString() & " )"
                .Txt_Home_Detail.Text = DT_homes.Rows(0)("H_Detail").ToString()
                .Txt_Add1.Text = DT_homes.Rows(0)("H_ad1").ToString()
                .Txt_Add2.Text = DT_homes.Rows(0)("H_ad2").ToString()
                .Txt_Add3.Text = DT_homes.Rows(0)("H_ad3").ToString()
                .Txt_Add4.Text = DT_homes.Rows(0)("H_ad4").ToString()
                .Txt_Add5.Text = DT_homes.Rows(0)("H_ad5").ToString()
                .Txt_Add6.Text = DT_homes.Rows(0)("H_ad6").ToString()
                .Txt_Add7.Text = DT_homes.Rows(0)("H_ad7").ToString()
                .Txt_Post_ID.Text = DT_homes.Rows(0)("H_Post_ID").ToString()
                .Txt_H_Status.Items.Clear()
                .Txt_H_Status.Items.Add("ก่อสร้าง")
                .Txt_H_Status.Items.Add("สร้างเสร็จ")
                .Txt_H_Status.Text = DT_homes.Rows(0)("H_Status").ToString()
                ' The sale price is shown with separators and two decimals, so 2500000 becomes
                ' "2,500,000.00". A NULL price fails CDbl and reaches the outer Catch.
                .Txt_H_Price_Sale.Text = CDbl(DT_homes.Rows(0)("H_Price_Sale")).ToString("#,##0.00")
                .Txt_Foman_Name.Text = DT_homes.Rows(0)("H_Foman").ToString()
                ' เคลียร์รูป
                .PictureBox1.Image = Nothing
                Try
                    ' 4. แปลง varbinary เป็น byte array
                    Dim imageData As Byte() = CType(DT_homes.Rows(0)("H_Pic"), Byte())
                    ' 5. สร้าง MemoryStream ใหม่โดยใช้ข้อมูลที่ extract ออกมา
                    ' และกำหนดให้ PictureBox.Image 
                    .PictureBox1.Image = Image.FromStream(New System.IO.MemoryStream(imageData))
                Catch ex As Exception
                End Try
                ' Called after the picture is set or cleared.
                .Check_Open_Btn_Pic()
                .DateTimePicker1_Start.Value = CDate(DT_homes.Rows(0)("H_Date_Start").ToString())
                .DateTimePicker2_End.Value = CDate(DT_homes.Rows(0)("H_Date_End").ToString())
                ' Datediff_end is the day count that SQL DATEDIFF computes between the start and
                ' end dates, for example 1 to 31 March gives 30.
                .Txt_Amont_Day.Text = DT_homes.Rows(0)("Datediff_end").ToString()
                ' In edit mode the project and house ID are locked, and Save becomes a red edit
                ' caption, unlike the blue add mode.
                .Btn_Search_Project.Enabled = False
                ' ปรับเปลี่ยนปุ่มบันทึกเป็นแก้ไขข้อมูล
                .Txt_Home_ID.Enabled = False
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .ShowDialog()
            End With
        Catch ex As Exception
            msg_confirm("ข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the house in HomeID: it refuses when a PO header uses the house, asks for
    ''' confirmation, deletes the house, then its budget rows, and reloads the grid.
    ''' </summary>
    Private Sub Btn_Delete_home_Click(sender As Object, e As EventArgs) Handles Btn_Delete_home.Click
        Sql = "select count (*) from tbl_PO_Header where h_id='" & Replace(HomeID, "'", "''") & "'"
        ' Any PO header row for this house blocks the delete before the user is asked.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ได้มีการนำไปเปิดใบ PO แล้วไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim MsgBox = confirm("คุณต้องการลบข้อมูล Home-ID   " & HomeID & "    ใช่หรือไม่ ?", "ยืนยัน")
        If MsgBox = MsgBoxResult.No Then
            Exit Sub
        End If
        Sql = "delete from TB_Home where H_ID = '" & Replace(HomeID, "'", "''") & "'"
        Dim dt = cmd_excuteNonquery()
        ' Zero affected rows means nothing was deleted. The budget rows are left in place and the
        ' grid is not reloaded.
        If dt = 0 Then
            msg_error("ไม่สามารถลบข้อมูล TB_Home ได้ !", "ผิดพลาด")
            Exit Sub
        End If

        Try
            ' Budget rows are deleted only after the house delete succeeds. An error here is
            ' ignored, and the house is still reported as deleted.
            Sql = "delete from tbl_home_budget where H_ID = '" & Replace(HomeID, "'", "''") & "'"
            cmd_excuteNonquery()
        Catch ex As Exception
        End Try
        ' The reload removes the house and recalculates its project's total row.
        getdata_GridControl1()
        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub

End Class
