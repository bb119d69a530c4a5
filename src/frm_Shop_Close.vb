''' <summary>
''' Shows a shop-closing check loaded through M_Shop_Cycle and runs the closing workflow from it.
''' LoadPreview keeps the shop and actor in fields and passes the returned DataSet to ShowPreview.
''' ShowPreview binds the tables to grids and turns each button on or off from the cycle status
''' (OPEN, CLOSING, CLOSED), the cycle version and the module readiness checks. Each action handler
''' confirms through a dialog, sends the reason and request key to M_Shop_Cycle or M_Shop_Close_All,
''' then calls LoadPreview again so the buttons match the stored state. LoadPreview must run before
''' any handler, because they all reuse previewShop, previewActor and cycleVersion.
''' </summary>
Public Class frm_Shop_Close

    ''' <summary>
    ''' Set only by LoadPreview and reused by every refresh and action, so all later calls target
    ''' the shop and actor that were first loaded.
    ''' </summary>
    Private previewShop As String
    Private previewActor As String
    ''' <summary>
    ''' Version read from the last preview and passed back to ExecuteShopCloseAction and
    ''' ExecuteOpenNextCycle, so each write carries the version it was based on.
    ''' </summary>
    Private cycleVersion As String
    Private cycleState As String

    ''' <summary>
    ''' Stores the arguments before reading, so the fields are already updated even if the read or
    ''' the display throws.
    ''' </summary>
    Friend Sub LoadPreview(ByVal shop As String, ByVal actor As String)
        previewShop = shop
        previewActor = actor
        ShowPreview(M_Shop_Cycle.ReadShopClosePreview(shop, actor))
    End Sub

    ''' <summary>
    ''' Expects tables named Shop, Stock, Summary, Serials, Transfers, Claims, Finance, Users and
    ''' Issues; Rows(0) throws if the Shop table is empty.
    ''' </summary>
    Friend Sub ShowPreview(ByVal data As DataSet)
        Dim info As DataRow = data.Tables("Shop").Rows(0)
        LblShop.Text = Convert.ToString(info("Shop_ID")) & " · " & Convert.ToString(info("Shop_Name")) &
                      " · รอบที่ " & Convert.ToString(info("Cycle_No"))
        LblPhase.Text = Convert.ToString(info("Phase_Note"))
        Dim status As String = Convert.ToString(info("Status"))
        cycleState = status
        ' The Cycle_Version column is optional; when it is absent the version is empty, which
        ' makes canWrite false and disables the history button.
        cycleVersion = If(info.Table.Columns.Contains("Cycle_Version"),
                          Convert.ToString(info("Cycle_Version")), "")
        ' Every write button depends on this flag: the version must be exactly 16 characters and
        ' the shop code must not be "S01", or all writes stay disabled whatever the status.
        Dim canWrite As Boolean = cycleVersion.Length = 16 AndAlso previewShop <> "S01"
        ' Begin-closing and open-next are never visible together, since one needs a status other
        ' than CLOSED and the other needs CLOSED.
        BtnBeginClosing.Visible = status <> "CLOSED"
        BtnOpenNext.Visible = status = "CLOSED"
        Dim canOpenNext As Boolean = M_Shop_Cycle.CanOpenNextCycle()
        BtnOpenNext.Enabled = canWrite AndAlso status = "CLOSED" AndAlso canOpenNext
        ' This replaces the Phase_Note text for every status whenever a next cycle can be opened,
        ' not only when the shop is closed.
        If canOpenNext Then LblPhase.Text = "แยกข้อมูลตามรอบร้าน · เริ่มเจ้าของใหม่หลังปิดร้านและสะสางรอบเดิมครบแล้ว"
        BtnCycleHistory.Enabled = cycleVersion.Length = 16 AndAlso
                                  M_Shop_Cycle.CycleNumberingReady()
        BtnCancelClosing.Visible = status <> "CLOSED"
        ' Only OPEN enables begin-closing; cancel, adjust, finance review and final close need
        ' CLOSING, which keeps the steps in order.
        BtnBeginClosing.Enabled = canWrite AndAlso status = "OPEN"
        BtnCancelClosing.Enabled = canWrite AndAlso status = "CLOSING"

        ' True when any general-stock row has a non-null balance whose absolute value is above
        ' 0.000001; a balance of -0.5 counts, 0.0000005 does not, so rounding noise does not
        ' enable the adjust step.
        Dim hasGeneralStock As Boolean = data.Tables("Stock").AsEnumerable().Any(Function(row)
            Return Convert.ToString(row("Stock_Type")) = "สต็อกทั่วไป" AndAlso
                   Not IsDBNull(row("Ledger_Balance")) AndAlso
                   Math.Abs(Convert.ToDecimal(row("Ledger_Balance"))) > 0.000001D
        End Function)
        BtnAdjustGeneral.Enabled = canWrite AndAlso status = "CLOSING" AndAlso hasGeneralStock
        BtnAdjustGeneral.Text = If(hasGeneralStock, "2. ปิดยอดสินค้าทั่วไป",
                                   "2. ไม่มีรายการให้ปิดยอด")
        BtnReviewFinance.Enabled = canWrite AndAlso status = "CLOSING"
        BtnFinalClose.Enabled = canWrite AndAlso status = "CLOSING"
        BtnCloseAll.Visible = status <> "CLOSED"
        ' Close-all works from either OPEN or CLOSING, unlike the step buttons, and also needs
        ' ShopCloseAllReady.
        BtnCloseAll.Enabled = canWrite AndAlso (status = "OPEN" OrElse status = "CLOSING") AndAlso
                              M_Shop_Close_All.ShopCloseAllReady()
        ' Any status other than OPEN or CLOSING is shown as closed.
        Dim stateText As String = If(status = "OPEN", "เปิดใช้งาน",
                                     If(status = "CLOSING", "กำลังปิดร้าน", "ปิดแล้ว"))
        ' CheckedAt must convert to a date; a DBNull value throws here, after the buttons have
        ' already been set.
        LblChecked.Text = "ตรวจล่าสุด " & Convert.ToDateTime(info("CheckedAt")).ToString("dd/MM/yyyy HH:mm:ss") &
                          "  | สถานะรอบ: " & stateText

        SummaryGrid.DataSource = data.Tables("Summary")
        StockGrid.DataSource = data.Tables("Stock")
        SerialGrid.DataSource = data.Tables("Serials")
        TransferGrid.DataSource = data.Tables("Transfers")
        ClaimGrid.DataSource = data.Tables("Claims")
        FinanceGrid.DataSource = data.Tables("Finance")
        UsersGrid.DataSource = data.Tables("Users")
        IssuesGrid.DataSource = data.Tables("Issues")
        ' Called here as well as from the DataBindingComplete handler, so the colours are applied
        ' once the grids have been rebound.
        ColorSummaryRows()

        LblHint.Text = "Serial ให้โอนคืนสำนักงานใหญ่และสะสางเคลมก่อน · " &
                       "ปิดยอดตรงนี้ใช้กับสินค้าทั่วไปที่ตรวจนับและตกลงจัดการจริงแล้ว · เก็บประวัติเดิมทั้งหมด"
        ' The hint checks run in order and a later match replaces earlier text: an empty Stock
        ' table during CLOSING says step 2 can be skipped, and CLOSED with open-next disabled says
        ' the new cycle is still locked.
        If status = "CLOSING" AndAlso data.Tables("Stock").Rows.Count = 0 Then
            LblHint.Text = "สต็อกไม่มีรายการค้าง ข้ามขั้นตอน 2 ได้ · " &
                           "ไปแท็บยอดเงิน / วันขาย เพื่อยืนยันยอดเงินแต่ละวัน แล้วตรวจงานค้างก่อนกด 4. ยืนยันปิดร้าน"
        End If
        If status = "CLOSED" AndAlso Not BtnOpenNext.Enabled Then
            LblHint.Text = "เปิดดูประวัติรอบเดิมได้ · เริ่มรอบใหม่ยังล็อกไว้ " &
                           "ต้องอัปเดตโปรแกรมทุกสาขาให้รองรับรอบร้านก่อน จึงเปิดใช้งาน"
        End If
    End Sub

    ''' <summary>
    ''' Recolours whenever the summary grid finishes binding, so the colours follow every rebind and
    ''' not only the call in ShowPreview.
    ''' </summary>
    Private Sub SummaryGrid_DataBindingComplete(
        ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) _
        Handles SummaryGrid.DataBindingComplete
        ColorSummaryRows()
    End Sub

    ''' <summary>
    ''' Rows whose SummaryResult is the "no items found" text turn dark green; any other value,
    ''' including other messages, turns maroon to mark outstanding work.
    ''' </summary>
    Private Sub ColorSummaryRows()
        For Each row As DataGridViewRow In SummaryGrid.Rows
            Dim result As String = Convert.ToString(row.Cells("SummaryResult").Value)
            row.DefaultCellStyle.ForeColor =
                If(result = "ไม่พบรายการ", Color.DarkGreen, Color.Maroon)
        Next
    End Sub

    ''' <summary>
    ''' The button stays disabled during the reload so it cannot be clicked twice; on failure the
    ''' old grids remain and the label marks them as a previous check.
    ''' </summary>
    Private Sub BtnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRefresh.Click
        BtnRefresh.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        Try
            LoadPreview(previewShop, previewActor)
        Catch ex As Exception
            LblChecked.Text = "โหลดใหม่ไม่สำเร็จ — ข้อมูลบนหน้าจอเป็นผลตรวจครั้งก่อน"
            M_cd.msg_confirm("ตรวจสอบร้านไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
            BtnRefresh.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves five buttons, and the sender picks the action name and message;
    ''' productID, balance, saleDate and closeFingerprint stay Nothing except for the action that
    ''' fills them.
    ''' </summary>
    Private Sub ClosingAction_Click(
        ByVal sender As Object, ByVal e As EventArgs) _
        Handles BtnBeginClosing.Click, BtnCancelClosing.Click,
                BtnAdjustGeneral.Click, BtnReviewFinance.Click, BtnFinalClose.Click
        Dim actionName As String = ""
        Dim message As String = ""
        Dim productID As String = Nothing
        Dim balance As Decimal? = Nothing
        Dim saleDate As Date? = Nothing
        Dim closeFingerprint As String = Nothing
        Try
            If sender Is BtnBeginClosing Then
                actionName = "BEGIN_CLOSING"
                message = "หยุดขายและรับเข้าใหม่ ให้สะสางใบโอน เคลม สต็อก และยอดเงินที่ค้างก่อนปิดร้าน"
            ElseIf sender Is BtnCancelClosing Then
                actionName = "CANCEL_CLOSING"
                message = "กลับไปเปิดทำรายการตามปกติ ใช้ได้ก่อนยืนยันปิดร้านเท่านั้น"
            ElseIf sender Is BtnAdjustGeneral Then
                actionName = "ADJUST_GENERAL"
                ' Returns before any dialog when the stock grid is empty, so no adjustment request
                ' is sent.
                If StockGrid.Rows.Count = 0 Then
                    MessageBox.Show(Me, "ไม่มีสต็อกค้างให้ปิดยอด ข้ามขั้นตอน 2 ได้" &
                                    vbCrLf & "ไปตรวจและยืนยันยอดเงินในแท็บยอดเงิน / วันขายต่อได้",
                                    "ไม่มีรายการให้ปิดยอด", MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                    Return
                End If
                If StockGrid.CurrentRow Is Nothing Then Throw New InvalidOperationException("เลือกแถวสินค้าทั่วไปในแท็บสต็อกก่อน")
                ' Reads the DataRow behind the selected grid row; only general-stock rows may be
                ' adjusted, while serial rows must be transferred back or have their claims
                ' settled.
                Dim stockRow As DataRow = DirectCast(StockGrid.CurrentRow.DataBoundItem, DataRowView).Row
                If Convert.ToString(stockRow("Stock_Type")) <> "สต็อกทั่วไป" Then
                    Throw New InvalidOperationException("Serial ต้องโอนคืนสำนักงานใหญ่หรือสะสางเคลม ไม่สามารถปิดยอดตรงนี้")
                End If
                productID = Convert.ToString(stockRow("Product_ID"))
                ' A DBNull balance makes Convert.ToDecimal throw, and the exception goes to the
                ' shared warning path below.
                balance = Convert.ToDecimal(stockRow("Ledger_Balance"))
                message = "สินค้า " & productID & " คงเหลือ " & balance.Value.ToString("N2") & " ชิ้น" &
                          vbCrLf & "จะสร้างรายการปรับยอดใหม่ให้เหลือศูนย์ ต้องตรวจนับและตกลงการจัดการสินค้าจริงแล้ว ระบุเหตุผลให้ตรวจสอบย้อนหลังได้"
            ElseIf sender Is BtnReviewFinance Then
                actionName = "FINANCE"
                If FinanceGrid.CurrentRow Is Nothing Then Throw New InvalidOperationException("เลือกแถววันที่ในแท็บยอดเงินก่อน")
                Dim financeRow As DataRow = DirectCast(FinanceGrid.CurrentRow.DataBoundItem, DataRowView).Row
                If IsDBNull(financeRow("Sale_Date")) Then Throw New InvalidOperationException("เอกสารไม่มีวันที่ ต้องตรวจแก้ก่อน")
                saleDate = Convert.ToDateTime(financeRow("Sale_Date"))
                ' The date and fingerprint of the selected finance row are sent together, so the
                ' review is recorded against the row as it was shown.
                closeFingerprint = Convert.ToString(financeRow("Close_Fingerprint"))
                message = "ยืนยันสะสางยอดเงินวันที่ " & saleDate.Value.ToString("dd/MM/yyyy") &
                          vbCrLf & "ตรวจยอดรับเงินจริงและข้อตกลงให้ครบแล้ว การยืนยันนี้บันทึกผลตรวจแยก ไม่แก้ยอดเอกสารเดิม"
            ElseIf sender Is BtnFinalClose Then
                actionName = "CLOSE"
                message = "ปิดร้านและหยุดบัญชีผู้ใช้ของสาขาทั้งหมด ระบบจะตรวจงานค้างซ้ำก่อนบันทึก" &
                          " เก็บประวัติบิล สินค้า และรับประกันเดิมไว้ ยังไม่เปิดให้ใช้รหัสร้านกับผู้ประกอบการใหม่"
            End If

            ' Cancelling the dialog returns without a reload or any write.
            Using actionForm As New frm_Shop_Close_Action()
                actionForm.Prepare(previewShop, DirectCast(sender, Button).Text, message)
                If actionForm.ShowDialog(Me) <> DialogResult.OK Then Return
                ' The finance review uses its own method without cycleVersion or RequestKey; every
                ' other action passes the version, the dialog's request key and the product and
                ' balance, which are Nothing unless adjusting.
                If actionName = "FINANCE" Then
                    M_Shop_Cycle.ReviewShopCloseFinance(previewShop, previewActor,
                                                        saleDate.Value, closeFingerprint,
                                                        actionForm.TxtReason.Text.Trim())
                Else
                    M_Shop_Cycle.ExecuteShopCloseAction(previewShop, previewActor, actionName,
                                                        cycleVersion, actionForm.TxtReason.Text.Trim(),
                                                        actionForm.RequestKey, productID, balance)
                End If
            End Using
            ' Reloads after success so the status and buttons move to the next step.
            LoadPreview(previewShop, previewActor)
            MessageBox.Show(Me, "บันทึกสำเร็จ และโหลดผลตรวจล่าสุดแล้ว", "ปิดร้าน",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Asks the user to recheck, then tries a reload; if that also fails, the five step
            ' buttons are disabled so no action runs on a display that is known to be stale.
            MessageBox.Show(Me, ex.Message & vbCrLf & "กรุณาโหลดตรวจใหม่ก่อนทำรายการต่อ",
                            "ยังไม่สำเร็จ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Try
                LoadPreview(previewShop, previewActor)
            Catch
                BtnBeginClosing.Enabled = False
                BtnCancelClosing.Enabled = False
                BtnAdjustGeneral.Enabled = False
                BtnReviewFinance.Enabled = False
                BtnFinalClose.Enabled = False
            End Try
        End Try
    End Sub

    Private Sub HistoryClicked(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCycleHistory.Click
        Try
            Using historyForm As New frm_Shop_Cycle_History()
                historyForm.Prepare(previewShop, previewActor)
                historyForm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "ประวัติรอบร้าน", MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the close-all plan, shows it for confirmation and runs it with the plan fingerprint
    ''' from the dialog, so the plan that runs is the one the user saw.
    ''' </summary>
    Private Sub CloseAllClicked(ByVal sender As Object, ByVal e As EventArgs) _
        Handles BtnCloseAll.Click
        BtnCloseAll.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim plan As DataSet = M_Shop_Close_All.ReadShopCloseAllPlan(previewShop, previewActor)
            ' Restores the normal cursor before the modal dialog and sets the wait cursor again
            ' only after OK.
            Cursor.Current = Cursors.Default
            Using confirmForm As New frm_Shop_Close_All()
                confirmForm.Prepare(plan)
                If confirmForm.ShowDialog(Me) <> DialogResult.OK Then Return
                Cursor.Current = Cursors.WaitCursor
                M_Shop_Close_All.ExecuteShopCloseAll(previewShop, previewActor,
                                                     confirmForm.PlanFingerprint,
                                                     confirmForm.RequestKey,
                                                     confirmForm.TxtReason.Text.Trim())
            End Using
            LoadPreview(previewShop, previewActor)
            MessageBox.Show(Me, "สะสางและปิดร้านสำเร็จ เก็บประวัติบิลและประกันเดิมไว้ครบแล้ว", "ปิดร้านสำเร็จ",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "ยังไม่สามารถปิดร้านได้",
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            Cursor.Current = Cursors.Default
            ' The Finally block always reloads, including after Cancel or an error, which
            ' re-enables the button from fresh data; after success this is a second reload after
            ' the one above. If the reload fails, close-all stays disabled.
            Try
                LoadPreview(previewShop, previewActor)
            Catch
                BtnCloseAll.Enabled = False
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Passes the whole dialog to ExecuteOpenNextCycle along with the cycle version from the last
    ''' preview; on error the screen is not reloaded.
    ''' </summary>
    Private Sub OpenNextClicked(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOpenNext.Click
        Try
            Using openForm As New frm_Shop_Cycle_Open()
                openForm.Prepare(previewShop)
                If openForm.ShowDialog(Me) <> DialogResult.OK Then Return
                M_Shop_Cycle.ExecuteOpenNextCycle(previewShop, previewActor,
                                                  cycleVersion, openForm)
            End Using
            LoadPreview(previewShop, previewActor)
            MessageBox.Show(Me, "เริ่มรอบใหม่สำเร็จ ขั้นตอนต่อไปให้สร้างบัญชีผู้ใช้ใหม่ของร้าน" &
                            "ในเมนูจัดการผู้ใช้", "เริ่มรอบร้านใหม่",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "เริ่มรอบร้านใหม่ไม่สำเร็จ",
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

End Class
