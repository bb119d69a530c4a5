' Lists each shop's price policy for products, showing whether the first and second selling prices
' are allowed, and lets the user edit and save those two flags. Users filter by shop, product
' group and search text, and results are paged 500 rows at a time. Every query goes through the
' shared Sql variable: a routine assigns it, then CreateSearchCommand or the connection helpers
' read it, so the assignment must come first. Search_Data rebuilds the grid after loading, after
' any filter change, after paging and after a save. UpdatePolicyRow writes a single grid row back.
Imports System.Data.SqlClient


Public Class frm_Product_Shop_PricePolicy
    ''' <summary>
    ''' Number of rows per page. It is used both to work out the page count and in the OFFSET/FETCH
    ''' clause, so both stay consistent.
    ''' </summary>
    Private Const PageSize As Integer = 500
    ''' <summary>
    ''' One-based page number. Search_Data clamps it to the real page count, which is why the
    ''' next-page button can increment it without checking.
    ''' </summary>
    Private currentPage As Integer = 1
    Private totalRows As Integer = 0
    ''' <summary>
    ''' These three fields record the shop, product and product name of the last clicked row, for
    ''' use by the context menu.
    ''' </summary>
    Dim Shop_ID_Select As String
    Dim Prd_ID_Select As String
    Dim Prd_Name_Select As String


    Private Sub from_Product_Shop_PricePolicy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        'ดึงข้อมูลสาขา
        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        ' The "ทั้งหมด" (all) entry is added after the shop names are loaded, so it always comes
        ' last in the list.
        cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        ' Preselects the shop shown on the main form. Rows(0) below expects this query to return
        ' at least one row.
        Sql = "select Shop_ID,shop_Name from tb_Shop Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        Dim tbShop As DataTable = cmd_excuteTeDataTable()
        lbl_shop_id.Text = tbShop.Rows(0)("Shop_ID").ToString()
        Txt_Shop_Name.Text = tbShop.Rows(0)("shop_Name").ToString()

        Sql = "select Distinct P_GrName from TB_Product ORDER BY P_GrName ASC"
        cmd_excuteComboBoxAndListBox(Txt_GroupPrd)
        Txt_GroupPrd.Items.Add("ทั้งหมด")
        ' Setting Text here does not start a search, because the SelectedIndexChanged handler only
        ' reacts while the combo box has focus.
        Txt_GroupPrd.Text = "ทั้งหมด"

        With DataGridView1
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            ' Columns 10 and 11 hold the Allow_PriceS and Allow_PriceS2 check boxes, which are the
            ' only values the user edits and saves.
            .Columns(10).ReadOnly = False ' ให้คลิกได้
            .Columns(11).ReadOnly = False ' ให้คลิกได้
        End With

        ' The first load always starts on page 1, using the shop preselected above and the "all"
        ' product group.
        Search_Data(True)

    End Sub

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' The Focused check stops programmatic changes, such as those made in Load, from starting
        ' a search. Only a user's choice triggers one.
        If Txt_Shop_Name.Focused = True Then
            '-- เริ่มต้น
            If Txt_Shop_Name.Text = "ทั้งหมด" Then
                ' An empty shop id together with the "all" text makes BuildWhereClause leave out
                ' the shop filter.
                lbl_shop_id.Text = ""
            Else
                Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Replace(CStr(Txt_Shop_Name.SelectedItem), "'", "''") & "'"
                lbl_shop_id.Text = cmd_excuteScalar()
            End If
            '-- สิ้นสุด --
            Lbl_Shop_name.Text = "ชื่อร้าน/สาขา " & lbl_shop_id.Text
            Search_Data(True)
        End If
    End Sub
    ''' <summary>
    ''' Product group changes follow the same focus rule and always go back to page 1.
    ''' </summary>
    Private Sub Txt_GroupPrd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_GroupPrd.SelectedIndexChanged
        If Txt_GroupPrd.Focused Then
            Search_Data(True)
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data(True)
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is the Enter key. Marking it handled stops the key from also being processed by
        ' the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data(True)
        End If
    End Sub


    Private Function BuildWhereClause() As String
        ' An empty group box is treated as "all", so this step leaves the group filter out.
        If Txt_GroupPrd.Text = "" Then
            Txt_GroupPrd.Text = "ทั้งหมด"
        End If

        Dim Sh_id = M_gn.CleanTextinput(lbl_shop_id.Text)
        Dim txtPrd = M_gn.CleanTextinput(txt_Search.Text)
        Dim strWhere = "WHERE 1=1"

        ' Search text matches product id, name or brand. CreateSearchCommand wraps it in % signs,
        ' so "AB" matches anywhere in each of those columns.
        If txtPrd <> "" Then
            strWhere &= " AND (TPSP.P_ID LIKE @Search OR TP.P_Name LIKE @Search OR TP.P_Bran LIKE @Search)"
        End If
        '-- สินค้า --

        If M_gn.CleanTextinput(Txt_GroupPrd.Text) <> "ทั้งหมด" Then
            strWhere &= " AND TP.P_GrName=@P_GrName"

        End If

        ' The shop filter needs both a chosen shop and a resolved id. If the name lookup returned
        ' nothing, the filter is left out and every shop is shown.
        If Txt_Shop_Name.Text <> "ทั้งหมด" AndAlso Sh_id <> "" Then
            strWhere &= " AND TPSP.Shop_ID=@Shop_ID"
        End If

        Return strWhere
    End Function

    ''' <summary>
    ''' Builds a command from the current Sql text, so the caller must assign Sql before calling it.
    ''' connect() is called first so that the chosen connection is ready.
    ''' </summary>
    Private Function CreateSearchCommand() As SqlCommand
        connect()
        Dim command As SqlCommand
        'เช็ค server เพื่อเลือก Connection
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New SqlCommand(Sql, Cn)
        Else
            command = New SqlCommand(Sql, Cn2)
        End If
        command.Parameters.AddWithValue("@Search", "%" & M_gn.CleanTextinput(txt_Search.Text) & "%")
        command.Parameters.AddWithValue("@P_GrName", M_gn.CleanTextinput(Txt_GroupPrd.Text))
        command.Parameters.AddWithValue("@Shop_ID", M_gn.CleanTextinput(lbl_shop_id.Text))
        Return command
    End Function

    ''' <summary>
    ''' Runs a count query, then the page query, both with the same WHERE text and parameters, so
    ''' the page count matches the rows fetched. Passing resetPage=True goes back to page 1. Passing
    ''' False keeps the current page, clamped if rows have since disappeared.
    ''' </summary>
    Friend Sub Search_Data(Optional resetPage As Boolean = False)
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Try
            If resetPage Then currentPage = 1
            Dim strWhere = BuildWhereClause()

            ' Count
            Sql = $"
            SELECT COUNT(*)
            FROM TB_Product_Shop_PricePolicy TPSP
            INNER JOIN tb_Shop TSH ON TPSP.Shop_ID = TSH.Shop_ID
            INNER JOIN TB_Product TP ON TPSP.P_ID = TP.P_ID
            {strWhere}"
            Using countCommand As SqlCommand = CreateSearchCommand()
                totalRows = Convert.ToInt32(countCommand.ExecuteScalar())
            End Using
            ' Example: 1201 rows gives Ceiling(2.402) = 3 pages. Zero rows still gives 1 page, so
            ' currentPage never drops below 1.
            Dim totalPages = Math.Max(1, CInt(Math.Ceiling(totalRows / PageSize)))
            If currentPage > totalPages Then currentPage = totalPages
            ' On page 3, offset = (3-1)*500 = 1000, so rows 1001 to 1500 are fetched.
            Dim offset = (currentPage - 1) * PageSize

            Sql = $"
            SELECT
                TPSP.Shop_ID,
                TSH.Shop_Name,
                ISNULL(TSH.Shop_Level, 'BRANCH') AS Shop_Level,
                TPSP.P_ID,
                TP.P_Name,
                TP.P_Unit,
                TP.P_GrName,
                TP.P_Bran,
                TP.P_PriceS,
                TP.P_PriceS2,
                TPSP.Allow_PriceS,
                TPSP.Allow_PriceS2,
                TPSP.CreatedAt,
                TPSP.UpdatedAt
            FROM TB_Product_Shop_PricePolicy TPSP
            INNER JOIN tb_Shop TSH ON TPSP.Shop_ID = TSH.Shop_ID
            INNER JOIN TB_Product TP ON TPSP.P_ID = TP.P_ID
            {strWhere}
            ORDER BY TPSP.Shop_ID, TP.P_Name
            OFFSET {offset} ROWS FETCH NEXT {PageSize} ROWS ONLY;"

            Dim dt As New DataTable()
            Using listCommand As SqlCommand = CreateSearchCommand()
                Using da As New SqlDataAdapter(listCommand)
                    da.Fill(dt)
                End Using
            End Using

            With DataGridView1
                ' The grid is filled by hand, not bound to the table, so all old rows must be
                ' cleared first.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' Row numbers continue across pages. The first row on page 2 shows 501.
                    Dim i As Integer = offset + 1
                    For r = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 25
                        .Rows(r).Cells(1).Value = i : i += 1
                        .Rows(r).Cells(2).Value = dt.Rows(r)("Shop_ID").ToString
                        .Rows(r).Cells(3).Value = dt.Rows(r)("Shop_Name").ToString
                        .Rows(r).Cells(4).Value = dt.Rows(r)("P_GrName").ToString
                        .Rows(r).Cells(5).Value = dt.Rows(r)("P_ID").ToString
                        .Rows(r).Cells(6).Value = dt.Rows(r)("P_Name").ToString
                        .Rows(r).Cells(7).Value = dt.Rows(r)("P_Unit").ToString
                        ' CDbl throws on a NULL price. That exception, like any other in this
                        ' routine, ends in the Catch block's message.
                        .Rows(r).Cells(8).Value = CDbl(dt.Rows(r)("P_PriceS")).ToString("#,##0.00")
                        .Rows(r).Cells(9).Value = CDbl(dt.Rows(r)("P_PriceS2")).ToString("#,##0.00")
                        .Rows(r).Cells(10).Value = Convert.ToBoolean(dt.Rows(r)("Allow_PriceS"))
                        .Rows(r).Cells(11).Value = Convert.ToBoolean(dt.Rows(r)("Allow_PriceS2"))

                        ' The check box cells are made editable on every load.
                        ' ToggleColumnCheckboxes skips read-only cells, so this step lets it reach
                        ' every row.
                        .Rows(r).Cells(10).ReadOnly = False
                        .Rows(r).Cells(11).ReadOnly = False

                    Next
                End If
            End With

            lbl_page_info.Text = "หน้า " & currentPage & "/" & totalPages &
                             "  |  ทั้งหมด " & totalRows & " รายการ"
            ' Page buttons are enabled from the clamped page, so on a single page both are
            ' disabled.
            btn_prev_page.Enabled = currentPage > 1
            btn_next_page.Enabled = currentPage < totalPages

            Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch ex As Exception
            Cursor.Current = System.Windows.Forms.Cursors.Default
            msg_confirm("การเรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A negative index means the header row or the row header was clicked, and neither holds
        ' data.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        Shop_ID_Select = ""
        Prd_ID_Select = ""
        Prd_Name_Select = ""

        With DataGridView1
            Shop_ID_Select = .Rows(e.RowIndex).Cells(2).Value.ToString
            Prd_ID_Select = .Rows(e.RowIndex).Cells(5).Value.ToString
            Prd_Name_Select = .Rows(e.RowIndex).Cells(6).Value.ToString

            If Not String.IsNullOrEmpty(Prd_ID_Select) Then
                ' The context menu opens only from the column whose header text is "...", and only
                ' for rows that have a product id.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim CL As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(CL)
                End If
            End If
        End With
    End Sub


    ''' <summary>
    ''' Saves only the current row. UpdatePolicyRow shows its own result and refreshes the grid.
    ''' </summary>
    Private Sub btn_update_row_Click(sender As Object, e As EventArgs) Handles btn_update_row.Click
        If DataGridView1.CurrentRow Is Nothing Then
            msg_confirm("กรุณาเลือกรายการก่อน !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim result = confirm("คุณต้องการอัพเดตการตั้งค่านี้ ใช่หรือไม่ ?", "ยืนยัน")
        If result = MsgBoxResult.No Then Exit Sub

        UpdatePolicyRow(DataGridView1.CurrentRow.Index, True)
    End Sub

    ''' <summary>
    ''' Saves every row on the current page only. Rows that fail the at-least-one-price rule are
    ''' skipped and collected instead of raising one message each.
    ''' </summary>
    Private Sub btn_update_all_Click(sender As Object, e As EventArgs) Handles btn_update_all.Click
        If DataGridView1.Rows.Count = 0 Then
            msg_confirm("ไม่มีข้อมูลให้อัพเดต !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim result = confirm("คุณต้องการบันทึกการตั้งค่าทุกรายการที่แสดงอยู่ ใช่หรือไม่ ?", "ยืนยัน")
        If result = MsgBoxResult.No Then Exit Sub

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim countSuccess As Integer = 0
        Dim invalidItems As New List(Of String)

        For r As Integer = 0 To DataGridView1.Rows.Count - 1
            If UpdatePolicyRow(r, False, invalidItems) Then
                countSuccess += 1
            End If
        Next

        Cursor.Current = System.Windows.Forms.Cursors.Default

        ' แสดงรายการที่ไม่ผ่าน
        If invalidItems.Count > 0 Then
            ' Only the first 10 distinct invalid items are listed. An ellipsis is added when there
            ' are more.
            Dim detail = String.Join(vbCrLf, invalidItems.Distinct().Take(10))
            Dim more = If(invalidItems.Distinct().Count() > 10, vbCrLf & "...", "")
            msg_confirm("มีรายการที่ไม่ได้บันทึก เพราะต้องอนุญาตอย่างน้อย 1 ราคา" & vbCrLf & vbCrLf & detail & more, "แจ้งเตือน")
        End If

        ' The success count is shown even when it is zero, after any warning about invalid items.
        msg_ok("บันทึกการตั้งค่า สำเร็จ " & countSuccess & " รายการ", "สำเร็จ")

        ' รีเฟรชข้อมูล + หน้าจออยู่ที่เดิม
        Search_Data(False)
    End Sub
    Private Sub btn_prev_page_Click(sender As Object, e As EventArgs) Handles btn_prev_page.Click
        If currentPage > 1 Then
            currentPage -= 1
            Search_Data(False)
        End If
    End Sub

    Private Sub btn_next_page_Click(sender As Object, e As EventArgs) Handles btn_next_page.Click
        ' There is no upper bound check here, because Search_Data clamps currentPage to the last
        ' page.
        currentPage += 1
        Search_Data(False)
    End Sub
    Private Sub btn_price1_all_Click(sender As Object, e As EventArgs) Handles btn_price1_all.Click
        ToggleColumnCheckboxes(10, True)
    End Sub

    Private Sub btn_price1_none_Click(sender As Object, e As EventArgs) Handles btn_price1_none.Click
        ToggleColumnCheckboxes(10, False)
    End Sub

    Private Sub btn_price2_all_Click(sender As Object, e As EventArgs) Handles btn_price2_all.Click
        ToggleColumnCheckboxes(11, True)
    End Sub

    Private Sub btn_price2_none_Click(sender As Object, e As EventArgs) Handles btn_price2_none.Click
        ToggleColumnCheckboxes(11, False)
    End Sub

    ' สำหรับฟังก์ชั่นติ้กทั้งหมด
    Private Sub ToggleColumnCheckboxes(columnIndex As Integer, value As Boolean)
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        For r As Integer = 0 To DataGridView1.Rows.Count - 1
            If Not DataGridView1.Rows(r).Cells(columnIndex).ReadOnly Then
                DataGridView1.Rows(r).Cells(columnIndex).Value = value
            End If
        Next
    End Sub

    ' อัพเดท ตั้งค่า Policy ทาง ระดับสาขา ว่าให้ราคาไหนได้
    Private Function UpdatePolicyRow(rowIndex As Integer, showMessage As Boolean, Optional invalidItems As List(Of String) = Nothing) As Boolean
        With DataGridView1
            Dim shopID As String = .Rows(rowIndex).Cells(2).Value.ToString
            Dim prdID As String = .Rows(rowIndex).Cells(5).Value.ToString
            Dim prdName As String = .Rows(rowIndex).Cells(6).Value.ToString

            Dim allowPriceS As Boolean
            Dim allowPriceS2 As Boolean

            allowPriceS = Convert.ToBoolean(.Rows(rowIndex).Cells(10).Value)
            allowPriceS2 = Convert.ToBoolean(.Rows(rowIndex).Cells(11).Value)

            ' Rule: at least one of the two prices must stay allowed. A row with both unchecked is
            ' never written.
            If allowPriceS = False AndAlso allowPriceS2 = False Then
                If showMessage Then
                    msg_confirm("สินค้า " & prdName & vbCrLf & vbCrLf & "ต้องอนุญาตอย่างน้อย 1 ราคา !", "แจ้งเตือน")
                ElseIf invalidItems IsNot Nothing Then
                    invalidItems.Add(prdID & " - " & prdName)
                End If
                Return False
            End If

            connect()
            Sql = "UPDATE TB_Product_Shop_PricePolicy
                   SET Allow_PriceS=@Allow_PriceS,
                       Allow_PriceS2=@Allow_PriceS2,
                       UpdatedAt=GETDATE()
                   WHERE Shop_ID=@Shop_ID AND P_ID=@P_ID"

            'เช็ค server เพื่อเลือก Connection
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            ' The command is new, so clearing its parameters has no effect here. Parameter names
            ' without @ still match the placeholders under SqlClient.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Allow_PriceS", allowPriceS)
            cmd.Parameters.AddWithValue("Allow_PriceS2", allowPriceS2)
            cmd.Parameters.AddWithValue("Shop_ID", shopID)
            cmd.Parameters.AddWithValue("P_ID", prdID)

            Dim rows = cmd.ExecuteNonQuery()
            ' Zero affected rows means no policy row matched this shop and product. This message
            ' appears even in bulk mode, once for each such row.
            If rows = 0 Then
                msg_confirm("อัพเดตข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
                Return False
            End If

            If showMessage Then
                msg_ok("อัพเดตการตั้งค่า สำเร็จ", "สำเร็จ")
                ' The refresh happens only in single-row mode. In bulk mode the caller refreshes
                ' once, after the loop.
                Search_Data(False)
            End If
            Return True
        End With
    End Function


End Class
