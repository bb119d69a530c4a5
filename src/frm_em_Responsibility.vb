' Lists employees in DataGridView1 and shows the selected employee's responsibilities in
' DataGridView2. The list is filtered by status, by category and by name or phone text. Every
' query goes through the module-level sql variable, which is set just before each cmd_ helper call
' reads it. Clicking an employee row fills EM_id, Em_name and EM_Division; the responsibility
' dialog, the responsibility reload, the delete and the single-employee print all read those
' fields afterwards. Both print buttons build a Telerik report from a SqlDataSource, with a shop
' header taken from tb_Shop.
Imports DevExpress.XtraEditors
Imports Telerik.Reporting
Imports System.IO

Public Class frm_em_Responsibility
    ''' <summary>
    ''' Selection state shared between handlers: the grid click handlers write these fields, and
    ''' Open_ad_Responsi, Get_Responsi, the delete and the print read them. Until a row is clicked
    ''' they are Nothing.
    ''' </summary>
    Dim EM_id, Em_name, EM_Division, Responsi_id As String
    ''' <summary>
    ''' Reload guard used by the Activated handler. It is set before a load and cleared only when
    ''' the load succeeds, so after a failed load, later activations stop reloading and the error
    ''' message is not repeated.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_em_Responsibility_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular) 'ตัวอักษรใน Cell
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) 'ตัวอักษรใน Cell
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'จัดกึ้ง Header Grid
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'ขยายคอลัมน์ตามหน้าจอ
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'การเลือกแบบเต็มแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True '//ทำให้ขึ้นบรรทัดใหม่
            ' Only the first three columns get fixed widths; Fill mode shares the remaining width
            ' among the others.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 80
        End With
        Get_combo()
    End Sub
    Private Sub Get_combo()
        ' Fills the combo through the shared sql variable. The sentinel item is then appended
        ' after the sorted values, and setting Text to it makes "no status filter" the default
        ' that Get_Data_To_GridView1 checks for.
        sql = "select Distinct Em_status from TB_Emproyee Order by Em_status ASC"
        cmd_excuteComboBoxAndListBox(Combo_status)
        Combo_status.Items.Add("ทั้งหมด")
        Combo_status.Text = "ทั้งหมด"

        ' Same pattern for categories, compared by name later, so the grid filter and the print
        ' filter both match on category_name rather than the id.
        sql = "select category_name from TB_Emproyee_Category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_category_division)
        Combo_category_division.Items.Add("ทั้งหมด")
        Combo_category_division.Text = "ทั้งหมด"
    End Sub
    ''' <summary>
    ''' Runs on every activation, including the first show after Load, which gives the initial grid
    ''' fill. It reloads again only if the previous load reached its end without an exception.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_status.SelectedIndexChanged
        ' Setting Text in Get_combo during Load does not hold focus, so it does not run a query.
        If Combo_status.ContainsFocus Then Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category_division.SelectedIndexChanged
        If Combo_category_division.ContainsFocus Then Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' e.Handled = True keeps the textbox from processing the Enter character itself, so the
        ' key only triggers the search.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The responsibility grid is cleared first because its rows belong to the previously
            ' selected employee, who may no longer be in the list.
            DataGridView2.Rows.Clear()
            With DataGridView1
                ' รับค่าจาก UI
                Dim searchText As String = Txt_Search.Text
                ' Combo filters are ANDed together. Example: status S, category C and text x give
                ' "em.Em_status = 'S' AND category_name = 'C' AND (em.Em_Name Like '%x%' OR
                ' em.Em_Phone Like '%x%')". The parentheses keep the OR from escaping the ANDs.
                ' With no filters, only the text condition is used, and an empty text gives '%%'.
                Dim whereClauses As New List(Of String)

                ' เงื่อนไขค้นหา (ชื่อ + เบอร์โทร)
                Dim searchCondition As String =
                    "em.Em_Name Like '%" & M_gn.CleanTextinput(searchText) & "%' OR " &
                    "em.Em_Phone Like '%" & M_gn.CleanTextinput(searchText) & "%'"

                ' Combo text is checked against the sentinel; any other value has single quotes
                ' doubled before it goes into the SQL literal.
                If Combo_status.Text <> "ทั้งหมด" Then
                    whereClauses.Add("em.Em_status = '" & Replace(Combo_status.Text, "'", "''") & "'")
                End If
                If Combo_category_division.Text <> "ทั้งหมด" Then
                    whereClauses.Add("category_name = '" & Replace(Combo_category_division.Text, "'", "''") & "'")
                End If

                ' เชื่อม WHERE รวม
                Dim whereCondition As String = If(whereClauses.Count > 0,
                    String.Join(" AND ", whereClauses) & " AND (" & searchCondition & ")",
                    searchCondition)
                ' whereCondition is substituted for {0}. Rows come back ordered by category and
                ' then name, so the row numbers in cell 1 follow that order.
                sql = String.Format("
                SELECT 
                    -- ข้อมูลพนักงานทั่วไป
	                FORMAT(em.Em_date_ad, 'dd MMM yy', 'TH') AS Em_date_adTH, 
                    em.Em_ID,
                    em.Em_Name,
                    em.Em_Phone,
                    em.Em_Email,

                    -- ที่อยู่ (แยกตามส่วน)
                    em.Em_ad1,
                    em.Em_ad2,
                    em.Em_ad3,
                    em.Em_ad4,
                    em.Em_ad5,
                    em.Em_ad6,
                    em.Em_ad7,
                    em.Em_Post_ID,

                    -- ข้อมูลบัญชีธนาคาร
                    em.Em_BookName,
                    em.Em_BookNumber,
                    em.Em_BankName,

                    -- หมายเหตุ
                    em.Em_Remark,

                    -- หมวดหมู่พนักงาน
                    em.category_id,
                    cat.category_name,
                    em.Em_status

                FROM dbo.TB_Emproyee AS em
                INNER JOIN dbo.TB_Emproyee_Category AS cat ON em.category_id = cat.category_id
                WHERE {0}
                ORDER BY category_name, Em_Name ASC;", whereCondition)
                ' cmd_excuteTeDataTable runs whatever is in sql at this moment, which is the query
                ' just built.
                Dim tb As DataTable = cmd_excuteTeDataTable()
                ' Rows are cleared and then added one per result row, so row index i in the grid
                ' matches row i of tb. Cell 0 is never written here.
                .Rows.Clear()
                If tb.Rows.Count > 0 Then
                    For i As Integer = 0 To tb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = tb.Rows(i)("Em_date_adTH").ToString
                        .Rows(i).Cells(3).Value = tb.Rows(i)("category_name").ToString
                        .Rows(i).Cells(4).Value = tb.Rows(i)("Em_ID").ToString
                        .Rows(i).Cells(5).Value = tb.Rows(i)("Em_Name").ToString
                        ' The seven address parts are joined with single spaces; empty parts still
                        ' leave their separating spaces.
                        .Rows(i).Cells(6).Value = tb.Rows(i)("Em_ad1").ToString & " " &
                                                  tb.Rows(i)("Em_ad2").ToString & " " &
                                                  tb.Rows(i)("Em_ad3").ToString & " " &
                                                  tb.Rows(i)("Em_ad4").ToString & " " &
                                                  tb.Rows(i)("Em_ad5").ToString & " " &
                                                  tb.Rows(i)("Em_ad6").ToString & " " &
                                                  tb.Rows(i)("Em_ad7").ToString
                        .Rows(i).Cells(7).Value = tb.Rows(i)("Em_Phone").ToString & " " &
                                                  tb.Rows(i)("Em_Email").ToString
                        .Rows(i).Cells(8).Value = tb.Rows(i)("Em_Remark").ToString
                    Next
                End If
            End With
            ' Clearing the flag only on success is what lets the next activation reload; the catch
            ' leaves it set.
            LoadErrorShown = False
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try so the cursor resets both after success and after a caught error.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' ตรวจสอบว่า row และ column ถูกต้อง
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                ' Cells 3 to 5 hold category, employee id and name, as written by
                ' Get_Data_To_GridView1. Their values are assigned straight into the String
                ' fields.
                EM_Division = .Rows(e.RowIndex).Cells(3).Value
                EM_id = .Rows(e.RowIndex).Cells(4).Value
                Em_name = .Rows(e.RowIndex).Cells(5).Value
                Dim maxrow As Integer = .Rows.Count
                ' A click in the "..." column opens the context menu at the mouse and stops there,
                ' so the responsibility grid is not reloaded. A row with an empty id falls through
                ' to the check below, which then does nothing.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    If EM_id <> "" Then
                        Dim point As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(point)
                        Exit Sub
                    End If
                End If
                ' Any other cell reloads DataGridView2 for this employee and shows the name in the
                ' group caption.
                If EM_id <> "" Then
                    GroupControl2_Responsi.Text = " หน้าที่ความรับผิดชอบ (" & Em_name & ")"
                    Get_Responsi()
                End If
            End With
        End If
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Open_ad_Responsi()
    End Sub

    Private Sub btn_ad_Responsi_id_Click(sender As Object, e As EventArgs) Handles btn_ad_Responsi_id.Click
        Open_ad_Responsi()
    End Sub
    ''' <summary>
    ''' Shared by the context menu item and the add button. It prepares the selection form from the
    ''' current fields, so a row must have been clicked first. ShowDialog blocks until that form
    ''' closes.
    ''' </summary>
    Private Sub Open_ad_Responsi()
        With frm_Responsibility_select
            sql = "select category_name from TB_Emproyee_Category Order by category_name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Division)
            .Combo_Division.Items.Add("ทั้งหมด")
            ' The division combo is refilled with all category names plus the sentinel, then
            ' preset to the selected employee's category text.
            .Combo_Division.Text = EM_Division
            .lbl_em_id.Text = EM_id
            .Txt_em_name.Text = Em_name
            .ShowDialog()
        End With
    End Sub
    Friend Sub Get_Responsi()
        With DataGridView2
            sql = String.Format("select 
                em.Em_ID,
                T2.Responsi_id,
                T3.Detail 
                from TB_Emproyee em 
                inner join TB_Emproyee_Responsi_s T2 ON em.Em_ID=T2.em_id 
                inner join TB_Emproyee_Responsi T3 ON T2.Responsi_id=T3.Rows_id 
                Where em.Em_ID ='" & Replace(EM_id, "'", "''") & "' ORDER BY Row_Order")
            ' Uses EM_id with quotes doubled; rows are ordered by Row_Order.
            Dim tb As DataTable = cmd_excuteTeDataTable()
            .Rows.Clear()
            If tb.Rows.Count > 0 Then
                For i As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = tb.Rows(i)("Responsi_id").ToString
                    .Rows(i).Cells(3).Value = tb.Rows(i)("Detail").ToString
                Next
            Else
                ' When the employee has no responsibilities, a single blank numbered row is shown
                ' instead of an empty grid.
                ad_Newrow2()
            End If
        End With
    End Sub
    Private Sub ad_Newrow2()
        With DataGridView2
            ' The count before adding is the index of the new row. Example: an empty grid gives
            ' maxRow 0, so row 0 gets number 1.
            Dim maxRow As Integer = .Rows.Count
            .Rows.Add()
            .Rows(maxRow).Height = 25
            .Rows(maxRow).Cells(1).Value = maxRow + 1
            .Rows(maxRow).Cells(2).Value = ""
            .Rows(maxRow).Cells(3).Value = ""
        End With
    End Sub
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' ตรวจสอบว่า row และ column ถูกต้อง
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView2
                ' The blank placeholder row yields an empty Responsi_id here.
                Responsi_id = .Rows(e.RowIndex).Cells(2).Value
                Dim maxrow As Integer = .Rows.Count
                ' Only the "..." column opens the second context menu; other cells just record the
                ' selection.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim point As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip2.Show(point)
                    Exit Sub
                End If
            End With
        End If
    End Sub
    Private Sub btn_delete_Responsi_id_Click(sender As Object, e As EventArgs) Handles btn_delete_Responsi_id.Click
        If M_cd.msg_confirm_YesNo("คุณต้องการลบหน้าที่.. ใช่หรือไม่ ?", "แจ้งเตือน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' The count check makes a delete happen only when the employee/responsibility pair exists.
        ' With a count of 0 the handler ends with no message.
        sql = "select count (*) from TB_Emproyee_Responsi_s Where em_id='" & Replace(EM_id, "'", "''") & "' AND Responsi_id='" & Replace(Responsi_id, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                sql = "delete from TB_Emproyee_Responsi_s Where em_id='" & Replace(EM_id, "'", "''") & "' AND Responsi_id='" & Replace(Responsi_id, "'", "''") & "'"
                ' A positive affected-row count means success; the grid is then reloaded from the
                ' database rather than edited in place.
                If cmd_excuteNonquery() > 0 Then
                    Get_Responsi()
                    M_cd.msg_ok("ลบ หน้าที่..สำเร็จ", "สำเร็จ")
                Else
                    M_cd.msg_confirm("ลบ หน้าที่..ไม่สำเร็จ", "แจ้งเตือน")
                End If
            Catch ex As Exception
                ' Only the reload throws here: the delete helper reports its own errors.
                M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub
    Private Sub btn_print_respn_Click(sender As Object, e As EventArgs) Handles btn_print_respn.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            ' The CTE pairs employees with their responsibility texts. The LEFT JOIN keeps the
            ' employee in the result even with no responsibilities, in which case the cte columns
            ' are null. The filter is a single EM_id.
            sql = String.Format("with cte as ( 
                select T1.Em_ID,T2.Responsi_id,T3.Detail from TB_Emproyee T1 
                inner join TB_Emproyee_Responsi_s T2 ON T1.Em_ID=T2.em_id 
                inner join TB_Emproyee_Responsi T3 ON T2.Responsi_id=T3.Rows_id)  
                SELECT 
                cte.* , 
                cat.category_name, 
                em.Em_Name 
                FROM TB_Emproyee em 
                Left join cte ON em.Em_id=cte.Em_ID 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                Left join TB_Emproyee_pic T3 ON em.Em_ID=T3.Em_ID 
                Where em.Em_ID= '" & Replace(EM_id, "'", "''") & "'")
            Dim report1 As New Report_Responsi()
            Dim instanceReportSource1 As New Telerik.Reporting.SqlDataSource()

            ' An empty switch setting selects Cn_Report; any other value selects Cn_Report2. Both
            ' branches use the same query text.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                instanceReportSource1.ConnectionString = M_cnreport.Cn_Report
                instanceReportSource1.SelectCommand = sql
            Else
                instanceReportSource1.ConnectionString = M_cnreport.Cn_Report2
                instanceReportSource1.SelectCommand = sql
            End If
            ' sql is reused for the shop query. The report query survives because it was already
            ' copied into SelectCommand above, so that assignment must stay before this line.
            sql = String.Format("select * from tb_Shop")
            Dim tb As DataTable = cmd_excuteTeDataTable()
            ' Reads the first tb_Shop row, so the table needs at least one row.
            report1.txt_shop_name.Value = tb.Rows(0)("Shop_Name").ToString
            report1.txt_shop_add.Value = tb.Rows(0)("Shop_Address").ToString & " " &
                                         tb.Rows(0)("Shop_Address2").ToString & " " &
                                         tb.Rows(0)("Shop_Phone").ToString

            ' The shop picture is optional: a missing or unconvertible Pic value is caught and the
            ' report is built without the image.
            Try
                Dim imageBytes() As Byte = tb.Rows(0)("Pic")
                report1.PictureBox1.Value = Image.FromStream(New MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            ' The report data is fetched by the viewer through SqlDataSource on refresh, not
            ' through the cmd_ helpers.
            report1.DataSource = instanceReportSource1
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            ' Modal preview; the handler returns after it closes.
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            ' Same filters as the grid, but the text condition already carries its own parentheses
            ' and the category uses the cat alias. The result is a report of the currently
            ' filtered list rather than one employee.
            Dim searchText As String = M_gn.CleanTextinput(Txt_Search.Text)
            Dim whereClauses As New List(Of String)
            ' เงื่อนไข search (LIKE)
            Dim searchCondition As String =
                            "(em.Em_Name LIKE '%" & searchText & "%' OR " &
                            "em.Em_Phone LIKE '%" & searchText & "%')"
            If Combo_category_division.Text <> "ทั้งหมด" Then
                whereClauses.Add("cat.category_name = '" & Replace(Combo_category_division.Text, "'", "''") & "'")
            End If
            ' Combo_Status (Em_status)
            If Combo_status.Text <> "ทั้งหมด" Then
                whereClauses.Add("em.Em_status = '" & Replace(Combo_status.Text, "'", "''") & "'")
            End If
            ' รวม whereClauses + search
            Dim whereCondition As String = If(whereClauses.Count > 0,
                String.Join(" AND ", whereClauses) & " AND (" & searchCondition & ")",
                searchCondition)
            ' Same CTE and joins as the single-employee print, with whereCondition substituted for
            ' {0} and rows ordered by category.
            sql = String.Format("with cte as ( 
                select T1.Em_ID,T2.Responsi_id,T3.Detail from TB_Emproyee T1 
                inner join TB_Emproyee_Responsi_s T2 ON T1.Em_ID=T2.em_id 
                inner join TB_Emproyee_Responsi T3 ON T2.Responsi_id=T3.Rows_id)  
                SELECT 
                cte.* , 
                cat.category_name, 
                em.Em_Name 
                FROM TB_Emproyee em 
                Left join cte ON em.Em_id=cte.Em_ID 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                Left join TB_Emproyee_pic T3 ON em.Em_ID=T3.Em_ID
                WHERE {0}
                ORDER BY category_name ASC", whereCondition)
            Dim report1 As New Report_Responsi()
            Dim instanceReportSource1 As New Telerik.Reporting.SqlDataSource()
            ' Same connection switch as the single print; the SelectCommand copy happens before
            ' sql is overwritten below.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                instanceReportSource1.ConnectionString = M_cnreport.Cn_Report
                instanceReportSource1.SelectCommand = sql
            Else
                instanceReportSource1.ConnectionString = M_cnreport.Cn_Report2
                instanceReportSource1.SelectCommand = sql
            End If
            ' Shop header and optional picture are filled exactly as in btn_print_respn_Click,
            ' with the same need for a first tb_Shop row.
            sql = String.Format("select * from tb_Shop")
            Dim tb As DataTable = cmd_excuteTeDataTable()
            report1.txt_shop_name.Value = tb.Rows(0)("Shop_Name").ToString
            report1.txt_shop_add.Value = tb.Rows(0)("Shop_Address").ToString & " " &
                                         tb.Rows(0)("Shop_Address2").ToString & " " &
                                         tb.Rows(0)("Shop_Phone").ToString

            Try
                Dim imageBytes() As Byte = tb.Rows(0)("Pic")
                report1.PictureBox1.Value = Image.FromStream(New MemoryStream(imageBytes))
            Catch ex As Exception

            End Try
            report1.DataSource = instanceReportSource1
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
