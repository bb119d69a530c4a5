' Lists claim lines that match the chosen shop, status, date range and search text in
' DataGridView1, and lets the user confirm them in bulk. The checkbox in column 13 marks each line
' as received. The confirm button first clears existing in/out records for every non-serial line.
' It then writes an out record and sets the received status for ticked lines, and sets the sent
' status for unticked lines. claimSelectionUpdating stops the select-all checkbox from recounting
' while rows change in bulk. RefreshClaimSelectAll then sets that checkbox from the real counts,
' and the first search waits for the first Activated event.
Imports System.Data.SqlClient
Public Class frm_Bil_Claim_detail_head_confirm

    ''' <summary>
    ''' Read from the logged-in user's account row in Load; a value of "1" enables the shop picker,
    ''' any other value locks it to the user's own shop.
    ''' </summary>
    Dim Chk_12 As String
    Dim Chk_15 As String

    ''' <summary>
    ''' True while Search_Data or the select-all click writes column 13 row by row, so each
    ''' CellValueChanged skips the recount; the Finally blocks clear it and recount once.
    ''' </summary>
    Private claimSelectionUpdating As Boolean
    ''' <summary>
    ''' Activated fires every time the form regains focus, so this flag limits the automatic search
    ''' to the first activation; later searches come from the controls.
    ''' </summary>
    Private claimDataLoaded As Boolean

    ''' <summary>
    ''' A row is selectable only when it is not the new-row placeholder, its checkbox is editable
    ''' and its record id in column 0 is filled. This excludes serial lines and the totals row,
    ''' because Search_Data makes their column 13 read-only.
    ''' </summary>
    Private Function CanSelectClaimRow(ByVal row As DataGridViewRow) As Boolean

        Return Not row.IsNewRow AndAlso
               Not row.Cells(13).ReadOnly AndAlso
               Not String.IsNullOrWhiteSpace(Convert.ToString(row.Cells(0).Value))
    End Function

    ''' <summary>
    ''' Opens through M_cd.connect and builds the command on Cn when the connection setting is
    ''' empty, otherwise on Cn2. The command is also stored in M_cd.cmd and replaced by the next
    ''' call, so callers keep the returned reference.
    ''' </summary>
    Private Function CreateClaimCommand(ByVal sql As String) As SqlCommand

        M_cd.connect()
        M_cd.Sql = sql
        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        Return M_cd.cmd
    End Function

    ''' <summary>
    ''' Returns a new table filled by the adapter; a query with no matches gives an empty table, so
    ''' callers that read Rows(0) need at least one row.
    ''' </summary>
    Private Function FillClaimTable(ByVal cmd As SqlCommand) As DataTable

        Dim dt As New DataTable
        Using da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Counts selectable rows and the ticked ones among them. For example, 5 selectable with 2
    ''' ticked gives Indeterminate, 0 ticked gives Unchecked and 5 gives Checked; with no selectable
    ''' rows the checkbox is disabled.
    ''' </summary>
    Private Sub RefreshClaimSelectAll()

        If claimSelectionUpdating Then Return

        Dim totalCount As Integer = 0
        Dim selectedCount As Integer = 0

        For Each row As DataGridViewRow In DataGridView1.Rows

            If Not CanSelectClaimRow(row) Then Continue For

            totalCount += 1

            ' Equals treats Nothing or a non-Boolean value as not ticked instead of throwing.
            If Equals(row.Cells(13).Value, True) Then
                selectedCount += 1
            End If
        Next

        CheckSelectAllClaims.Enabled = totalCount > 0
        CheckSelectAllClaims.CheckState =
        If(selectedCount = 0,
           CheckState.Unchecked,
           If(selectedCount = totalCount,
              CheckState.Checked,
              CheckState.Indeterminate))
    End Sub

    Private Sub CheckSelectAllClaims_Click(sender As Object, e As EventArgs) Handles CheckSelectAllClaims.Click

        ' Commits any checkbox edit still in progress so the bulk assignment below is not
        ' overwritten by a pending cell value.
        DataGridView1.EndEdit()

        ' The target value is True whenever the checkbox is not showing Checked (Unchecked or
        ' Indeterminate), and False when it is; RefreshClaimSelectAll then resets the shown state
        ' from the real counts.
        Dim selectChecked As Boolean =
        CheckSelectAllClaims.CheckState <> CheckState.Checked

        ' Suppresses the recount that each CellValueChanged in the loop would otherwise trigger.
        claimSelectionUpdating = True

        Try

            For Each row As DataGridViewRow In DataGridView1.Rows

                If CanSelectClaimRow(row) Then
                    row.Cells(13).Value = selectChecked
                End If
            Next

        Finally

            ' Cleared in Finally so an exception in the loop cannot leave recounting switched off.
            claimSelectionUpdating = False

            RefreshClaimSelectAll()
        End Try
    End Sub

    ''' <summary>
    ''' A checkbox cell edit normally stays uncommitted until the cell loses focus. Committing it at
    ''' once raises CellValueChanged on every click, so the select-all state follows immediately.
    ''' </summary>
    Private Sub ClaimSelectionDirtyChanged(sender As Object, e As EventArgs) _
    Handles DataGridView1.CurrentCellDirtyStateChanged

        If DataGridView1.IsCurrentCellDirty AndAlso
           DataGridView1.CurrentCell IsNot Nothing AndAlso
           DataGridView1.CurrentCell.ColumnIndex = 13 Then

            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub ClaimSelectionValueChanged(sender As Object, e As DataGridViewCellEventArgs) _
    Handles DataGridView1.CellValueChanged

        ' Only the checkbox column affects the select-all state.
        If e.ColumnIndex = 13 Then
            RefreshClaimSelectAll()
        End If
    End Sub

    Private Sub frm_Bil_Claim_detail_head_confirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor

        ' The default range is the whole current month, from its first day to its last.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        Dim userCmd As SqlCommand = CreateClaimCommand("select * from tb_User_Account where Username=@Username")
        userCmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
        Dim dt As DataTable = FillClaimTable(userCmd)

        ' Rows(0) requires the username in Frm_main.Lbl_Username to exist in tb_User_Account; an
        ' empty result throws here and stops Load.
        Chk_12 = dt.Rows(0).Item("Chk_12").ToString
        Chk_15 = dt.Rows(0).Item("Chk_15").ToString


        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

        ' The shop query must be placed in M_cd.Sql before this call, which receives the combo box
        ' to populate.
        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)

        ' The "all" entry is appended after the shop names; Search_Data reads this exact text as
        ' "no shop filter".
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        Dim shopCmd As SqlCommand = CreateClaimCommand("select * from tb_Shop Where Shop_ID=@Shop_ID")
        shopCmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        Dim dt2 As DataTable = FillClaimTable(shopCmd)

        ' Preselects the shop whose Shop_ID is in Frm_main.Lbl_ShopID; Rows(0) requires that shop
        ' to exist.
        Txt_Shop_Name.Text = dt2.Rows(0).Item("shop_Name").ToString


        With DataGridView1
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 holds the record id and is kept narrow at 40 pixels.
            .Columns.Item(0).Width = 40
        End With

        ComboBox_status.Items.Add("ส่งเคลม")
        ComboBox_status.Items.Add("รับเคลม")
        ComboBox_status.Items.Add("ทั้งหมด")
        ' The status handler searches only while the combo has focus, so setting "all" here does
        ' not start a query.
        ComboBox_status.Text = "ทั้งหมด"
    End Sub

    Private Sub frm_Tranfer_Detail_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If Not claimDataLoaded Then
            claimDataLoaded = True
            Call Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Shows the Shop_ID for the selected name in the label, then searches again. For the "all"
    ''' entry no shop row matches, ExecuteScalar gives Nothing, and the label shows only its prefix.
    ''' </summary>
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        Dim shopIdCmd As SqlCommand = CreateClaimCommand("select Shop_ID from tb_Shop where Shop_Name=@Shop_Name")
        shopIdCmd.Parameters.AddWithValue("Shop_Name", Convert.ToString(Txt_Shop_Name.SelectedItem))
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & shopIdCmd.ExecuteScalar()
        Call Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub


    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Handled stops the Enter key from reaching the text box, so pressing Enter only runs the
        ' search.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub


    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    Private Sub ComboBox_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_status.SelectedIndexChanged
        ' The Focused test limits re-querying to changes the user makes, not text set from code.
        If ComboBox_status.Focused = True Then
            Call Search_Data()
        End If
    End Sub



    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        Dim sShop As String

        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            sShop = ""
        Else
            sShop = "TH.Shop_Name=@Shop_Name AND "
        End If

        Dim sStatus As String

        If ComboBox_status.Text = "ทั้งหมด" Then
            sStatus = ""
        Else
            sStatus = "cte.BilS_Status=@BilS_Status AND "
        End If

        ' The bill date is formatted to yyyy-MM-dd text, and the Between compares it against the
        ' strings M_gn.GetdateStart returns for both pickers; both ends are inclusive.
        Dim sDate As String = "Format(TCH.Bil_DateTime, 'yyyy-MM-dd', 'EN') Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND "

        ' Matches the text anywhere in the bill id, product id or product name; empty search text
        ' becomes '%%', which matches every non-null value.
        Dim sKey As String = "(TCH.Bil_ID Like '%" & M_gn.real_escape_string(txt_Search.Text) & "%' OR cte.BilS_Prd_ID Like '%" & M_gn.real_escape_string(txt_Search.Text) & "%' OR cte.P_Name Like '%" & M_gn.real_escape_string(txt_Search.Text) & "%')"

        ' The CTE keeps only sub lines whose product type is สต็อกทั่วไป. tb_Shop is joined twice,
        ' once for Bil_Shop_ID and once for Bil_Shop_ID2, and the names are aliased Shop_name1 and
        ' Shop_name2 so both survive.
        Dim searchCmd As SqlCommand = CreateClaimCommand($"WITH cte AS (
                    SELECT TCHS.*, TP.P_Name 
                    FROM TB_Bil_Claim_head_sub TCHS 
                    INNER JOIN TB_Product TP ON TCHS.BilS_Prd_ID = TP.P_ID
                    WHERE TP.P_Type = N'สต็อกทั่วไป')
                SELECT TCH.*, TH.Shop_Name AS Shop_name1, TH2.Shop_Name AS Shop_name2, cte.*
                FROM TB_Bil_Claim_head TCH 
                INNER JOIN tb_Shop TH ON TCH.Bil_Shop_ID = TH.Shop_ID 
                INNER JOIN tb_Shop TH2 ON TCH.Bil_Shop_ID2 = TH2.Shop_ID 
                INNER JOIN cte ON TCH.Bil_ID = cte.BilS_ID
                WHERE {sShop} {sStatus} {sDate} {sKey}
                ORDER BY TCH.Bil_ID, cte.P_Name ASC")

        ' Parameters are added only when their fragment is in the SQL, so the placeholders and the
        ' parameters always match.
        If sShop <> "" Then
            searchCmd.Parameters.AddWithValue("Shop_Name", Txt_Shop_Name.Text)
        End If

        If sStatus <> "" Then
            searchCmd.Parameters.AddWithValue("BilS_Status", ComboBox_status.Text)
        End If

        Dim dt As DataTable = FillClaimTable(searchCmd)

        ' Writing column 13 for each row would otherwise recount the select-all state row by row.
        claimSelectionUpdating = True

        Try

            ' Clearing also removes the previous totals row before the new rows and totals are
            ' added.
            DataGridView1.Rows.Clear()

            If dt.Rows.Count > 0 Then

                With DataGridView1

                    For i As Integer = 0 To dt.Rows.Count - 1
                        ' The grid was just cleared, so the row added on pass i sits at index i
                        ' and the Rows(i) assignments below land on it.
                        .Rows.Add()
                        .Rows(i).Height = 26
                        .Rows(i).Cells(0).Value = dt.Rows(i).Item("BilS_Record_ID").ToString
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Format(dt.Rows(i).Item("Bil_DateTime"), "dd MMM yy").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("Bil_ID").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i).Item("Shop_name1").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i).Item("Shop_name2").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i).Item("BilS_Prd_ID").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i).Item("P_Name").ToString
                        .Rows(i).Cells(8).Value = dt.Rows(i).Item("BilS_SN").ToString
                        ' Quantity is shown with thousands separators, for example 1234 becomes
                        ' "1,234"; btn_confirm later reads this text back as the quantity.
                        .Rows(i).Cells(9).Value = CDbl(dt.Rows(i).Item("BilS_Qty")).ToString("#,##0")
                        .Rows(i).Cells(10).Value = dt.Rows(i).Item("BilS_remark_from").ToString
                        .Rows(i).Cells(11).Value = dt.Rows(i).Item("BilS_remark_to").ToString
                        .Rows(i).Cells(12).Value = dt.Rows(i).Item("BilS_Status").ToString
                        ' Serial-claim lines get a read-only checkbox, so select-all and
                        ' CanSelectClaimRow skip them. btn_confirm skips them as well, and the
                        ' tooltip points to the separate serial-claim button.
                        If M_Serial_Claim.IsSerialClaimProduct(
                           Convert.ToString(.Rows(i).Cells(6).Value),
                           Convert.ToString(.Rows(i).Cells(8).Value)) Then
                            .Rows(i).Cells(13).ReadOnly = True
                            .Rows(i).Cells(13).ToolTipText =
                                "รายการ Serial ใช้ปุ่ม เคลม Serial / ตรวจประกัน เพื่ออนุมัติและส่งมอบ"
                        End If
                        ' The tick reflects the current status: ส่งเคลม lines are orange and
                        ' unticked, all others are green and ticked. Confirming unchanged rows
                        ' therefore rewrites the same statuses.
                        If dt.Rows(i).Item("BilS_Status").ToString = "ส่งเคลม" Then
                            .Rows(i).Cells(6).Style.ForeColor = Color.OrangeRed
                            .Rows(i).Cells(7).Style.ForeColor = Color.OrangeRed
                            .Rows(i).Cells(8).Style.ForeColor = Color.OrangeRed
                            .Rows(i).Cells(9).Style.ForeColor = Color.OrangeRed

                            .Rows(i).Cells(12).Style.BackColor = Color.OrangeRed

                            .Rows(i).Cells(13).Value = False
                        Else
                            .Rows(i).Cells(12).Style.BackColor = Color.LightGreen


                            .Rows(i).Cells(13).Value = True
                        End If


                    Next

                End With

            End If

            With DataGridView1
                ' The sum over column 9 is taken before the totals row is added, so it covers only
                ' data rows; for example, quantities 2 and 1,000 show "1,002".
                Dim Sum_ As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 9)
                Dim Format_ As String = "###,###,##0"

                Dim i As Integer = .Rows.Count

                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(8).Value = "ยอดรวม"
                .Rows(i).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Rows(i).Cells(9).Value = Format(Sum_, Format_)

                ' A read-only checkbox keeps the totals row out of select-all. btn_confirm also
                ' stops at Rows.Count - 2 to skip it, and CellPainting hides its checkbox.
                .Rows(i).Cells(13).ReadOnly = True

                For j As Integer = 0 To .Columns.Count - 1
                    .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                Next
            End With

        Finally
            ' Runs even if filling the grid fails, so selection tracking and the cursor are always
            ' restored.
            claimSelectionUpdating = False
            RefreshClaimSelectAll()
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Runs three passes over every row except the totals row, each skipping serial lines. Pass one
    ''' deletes in/out records for every line, ticked or not. Pass two inserts an out record for
    ''' each ticked line, marks it received and removes its SN from the source shop. Pass three
    ''' marks each unticked line as sent.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If M_cd.confirm("คุณต้องการบันทึกข้อมูลการเคลม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim qty1 As Integer = 0
        Dim qty2 As Integer = 0

        Try
            With DataGridView1

                ' Count - 2 stops before the totals row that Search_Data appends last.
                For i As Integer = 0 To .Rows.Count - 2

                    If M_Serial_Claim.IsSerialClaimProduct(
                       Convert.ToString(.Rows(i).Cells(6).Value),
                       Convert.ToString(.Rows(i).Cells(8).Value)) Then
                        Continue For
                    End If

                    Dim bilID As String = .Rows(i).Cells(3).Value
                    Dim P_ID As String = .Rows(i).Cells(6).Value
                    Dim sn As String = .Rows(i).Cells(8).Value

                    Dim countCmd As SqlCommand = CreateClaimCommand("select count(BilS_ID) from TB_BilS_in_Out Where BilS_ID=@BilS_ID AND BilS_Prd_ID=@BilS_Prd_ID AND BilS_SN=@BilS_SN")
                    countCmd.Parameters.AddWithValue("BilS_ID", bilID)
                    countCmd.Parameters.AddWithValue("BilS_Prd_ID", P_ID)
                    countCmd.Parameters.AddWithValue("BilS_SN", sn)

                    ' Deletes only when a matching in/out record exists; a line confirmed before
                    ' is cleared here, and pass two writes it again only if it is still ticked.
                    If CInt(countCmd.ExecuteScalar()) > 0 Then
                        Dim deleteCmd As SqlCommand = CreateClaimCommand("delete TB_BilS_in_Out Where BilS_ID=@BilS_ID AND BilS_Prd_ID=@BilS_Prd_ID AND BilS_SN=@BilS_SN")
                        deleteCmd.Parameters.AddWithValue("BilS_ID", bilID)
                        deleteCmd.Parameters.AddWithValue("BilS_Prd_ID", P_ID)
                        deleteCmd.Parameters.AddWithValue("BilS_SN", sn)
                        deleteCmd.ExecuteNonQuery()
                    End If

                Next

                For i As Integer = 0 To .Rows.Count - 2

                    If M_Serial_Claim.IsSerialClaimProduct(
                       Convert.ToString(.Rows(i).Cells(6).Value),
                       Convert.ToString(.Rows(i).Cells(8).Value)) Then
                        Continue For
                    End If

                    If .Rows(i).Cells(13).Value = True Then

                        ' Column 0 holds the record id as text and is converted to Integer for the
                        ' update's WHERE clause.
                        Dim id As Integer = .Rows(i).Cells(0).Value

                        Dim bilID As String = .Rows(i).Cells(3).Value

                        ' Column 4 is Shop_name1, the shop from Bil_Shop_ID; its Shop_ID is both
                        ' the out record's shop and the shop the SN is removed from.
                        Dim sStore As String = .Rows(i).Cells(4).Value

                        Dim storeCmd As SqlCommand = CreateClaimCommand("select Shop_ID from tb_Shop Where Shop_Name=@Shop_Name")
                        storeCmd.Parameters.AddWithValue("Shop_Name", sStore)
                        Dim Dt3 As DataTable = FillClaimTable(storeCmd)
                        Dim Store_ID As String = Dt3.Rows(0).Item("Shop_ID").ToString

                        Dim P_ID As String = .Rows(i).Cells(6).Value
                        Dim Sn As String = .Rows(i).Cells(8).Value

                        ' The quantity comes from the formatted text in column 9, for example
                        ' "1,234", converted to Double.
                        Dim Qty As Double = .Rows(i).Cells(9).Value

                        Dim sRemark_to As String = M_gn.GetCellValue(DataGridView1, i, 11)

                        M_cd.connect()
                        M_cd.Sql = "insert into TB_BilS_in_Out (BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_Qty_Out) " &
                               "values(@BilS_Shop_ID,@BilS_ID,@BilS_Prd_ID,@BilS_SN,@BilS_Qty_Out)"
                        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("BilS_Shop_ID", Store_ID)
                        M_cd.cmd.Parameters.AddWithValue("BilS_ID", bilID)
                        M_cd.cmd.Parameters.AddWithValue("BilS_Prd_ID", P_ID)
                        M_cd.cmd.Parameters.AddWithValue("BilS_SN", Sn)
                        M_cd.cmd.Parameters.AddWithValue("BilS_Qty_Out", Qty)

                        ' The status update runs only after the insert succeeds, and the SN delete
                        ' only after the update succeeds, so a failed step stops the later steps
                        ' for this row.
                        If M_cd.cmd.ExecuteNonQuery > 0 Then

                            M_cd.Sql = "Update TB_Bil_Claim_head_sub Set BilS_remark_to=@BilS_remark_to, BilS_Status=@BilS_Status Where BilS_Record_ID='" & id & "'"
                            M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                            M_cd.cmd.Parameters.Clear()
                            M_cd.cmd.Parameters.AddWithValue("BilS_remark_to", sRemark_to)
                            M_cd.cmd.Parameters.AddWithValue("BilS_Status", "รับเคลม")

                            If M_cd.cmd.ExecuteNonQuery > 0 Then
                                ' Moving the current cell to this row's checkbox scrolls the grid
                                ' to the row just saved.
                                .CurrentCell = .Rows(i).Cells(13)
                                qty1 += 1

                                ' An SN delete failure shows a message and the loop continues; the
                                ' row is already counted in qty1.
                                Try
                                    'ลบ SN ออกจากร้านต้นทาง
                                    Dim snCmd As SqlCommand = CreateClaimCommand("delete TB_Product_SN Where PSN_Shop_ID=@PSN_Shop_ID AND PSN_P_ID=@PSN_P_ID AND PSN_SN=@PSN_SN")
                                    snCmd.Parameters.AddWithValue("PSN_Shop_ID", Store_ID)
                                    snCmd.Parameters.AddWithValue("PSN_P_ID", P_ID)
                                    snCmd.Parameters.AddWithValue("PSN_SN", Sn)
                                    snCmd.ExecuteNonQuery()

                                Catch v As Exception
                                    M_cd.msg_confirm("ม่สามารถลบ PSN_SN ออกจากระบบต้นทางได้ !" & v.Message, "แจ้งเตือน")
                                End Try
                            End If
                        End If

                    End If

                Next

                For i As Integer = 0 To .Rows.Count - 2

                    If M_Serial_Claim.IsSerialClaimProduct(
                       Convert.ToString(.Rows(i).Cells(6).Value),
                       Convert.ToString(.Rows(i).Cells(8).Value)) Then
                        Continue For
                    End If

                    ' Search_Data sets every non-serial row to True or False, so each such line
                    ' goes to exactly one of pass two or pass three.
                    If .Rows(i).Cells(13).Value = False Then

                        Dim id As Integer = .Rows(i).Cells(0).Value

                        Dim bilID As String = .Rows(i).Cells(3).Value

                        Dim P_ID As String = .Rows(i).Cells(6).Value
                        Dim Sn As String = .Rows(i).Cells(8).Value

                        Dim sRemark_to As String = M_gn.GetCellValue(DataGridView1, i, 11)

                        M_cd.connect()
                        M_cd.Sql = "Update TB_Bil_Claim_head_sub Set BilS_remark_to=@BilS_remark_to, BilS_Status=@BilS_Status Where BilS_Record_ID='" & id & "'"
                        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("BilS_remark_to", sRemark_to)
                        M_cd.cmd.Parameters.AddWithValue("BilS_Status", "ส่งเคลม")
                        If M_cd.cmd.ExecuteNonQuery > 0 Then
                            .CurrentCell = .Rows(i).Cells(13)
                            qty2 += 1
                        End If
                    End If

                Next

            End With

        Catch ex As Exception
            ' Any error stops the remaining rows. Statements already run stay applied, and the
            ' grid is not refreshed here.
            M_cd.msg_confirm("กระบวนการผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        ' The grid is reloaded only when at least one line was saved, then the received and
        ' not-received counts are shown.
        If qty1 > 0 Or qty2 > 0 Then
            Call Search_Data()
            M_cd.msg_ok("ระบบดำเนินการสำเร็จ " & vbNewLine & vbNewLine & "รับเคลม " & qty1 & " รายการ" & vbNewLine & vbNewLine & "ไม่รับเคลม " & qty2 & " รายการ", "สำเร็จ")
        Else
            M_cd.msg_confirm("ไม่มีรายการได้รับการบันทึกข้อมูล !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) _
    Handles DataGridView1.CellPainting

        ' For the totals row's column 13, only the background is painted and painting is marked
        ' handled, so no checkbox is drawn.
        If e.RowIndex = DataGridView1.Rows.Count - 1 AndAlso
           e.ColumnIndex = 13 Then

            e.PaintBackground(e.ClipBounds, True)

            e.Handled = True
        End If
    End Sub

End Class
