''' <summary>
''' Replacement step of a serial claim, opened from the claim list.
'''
''' Two modes:
'''   • ApproveOnConfirm = True: a BRANCH_STOCK claim still OPEN is approved and its
'''     transfer bill is created in one confirmation, only if the claim version still
'''     matches the reviewed one (ReviewVersion).
'''   • ApproveOnConfirm = False: an APPROVED claim is completed — BRANCH_STOCK creates
'''     the transfer bill, CUSTOMER_SALE records the handover with the original warranty expiry.
''' </summary>
Partial Public Class frm_Serial_Claim_Replacement
    ''' <summary>
    ''' Claim to open. LoadReplacement throws when it is zero or negative, so callers must set it
    ''' before the form loads.
    ''' </summary>
    Friend InitialClaimID As Long
    ''' <summary>
    ''' Selects the one-step approve path. For BRANCH_STOCK claims this requires status OPEN and a
    ''' matching ReviewVersion, while False requires status APPROVED.
    ''' </summary>
    Friend ApproveOnConfirm As Boolean
    ''' <summary>
    ''' Row version bytes captured at review time. They are compared byte by byte with the freshly
    ''' loaded Version column, so any change to the row since review stops the load.
    ''' </summary>
    Friend ReviewVersion As Byte()
    ''' <summary>
    ''' When non-blank after trimming, this is shown instead of the stored Decision_Note.
    ''' </summary>
    Friend InitialDecisionNote As String = ""
    ''' <summary>
    ''' Set once the stored procedure returns. It makes the serial box read-only, blocks further
    ''' saves, skips the version check on reload and makes Close return OK.
    ''' </summary>
    Friend Saved As Boolean

    ''' <summary>
    ''' The single claim row from the last successful load. It is Nothing after a failed load, which
    ''' makes IsBranchStock, HasTransfer and CanSaveReplacement all return false.
    ''' </summary>
    Private claimRow As DataRow
    Private actor As String
    ''' <summary>
    ''' True when the user's shop equals the claim's shop, or the user is shop S01 with Chk_12 =
    ''' "1". Only the CUSTOMER_SALE path checks it.
    ''' </summary>
    Private canOperate As Boolean
    ''' <summary>
    ''' True only for S01 users with Chk_15 = "1". Only the BRANCH_STOCK path checks it.
    ''' </summary>
    Private canApprove As Boolean
    ''' <summary>
    ''' Re-entrancy guard shared by the confirm, print and close handlers.
    ''' </summary>
    Private busy As Boolean

    Private Sub ReplacementLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The acting user name comes from the main form label and feeds both permission queries
        ' and the stored procedure call.
        actor = Frm_main.Lbl_Username.Text
        Try
            ' Any load failure leaves the form open but locked, with the exception message shown
            ' in red.
            LoadReplacement()
        Catch ex As Exception
            claimRow = Nothing
            BtnConfirm.Enabled = False
            GroupReplacement.Enabled = False
            LblResult.ForeColor = Color.Firebrick
            LblResult.Text = ex.Message
        End Try
    End Sub

    ''' <summary>Load the claim named by InitialClaimID after re-checking access and operational status.</summary>
    Friend Sub LoadReplacement()
        ' Everything is reset first so that a throw part way through leaves no stale row or
        ' enabled button.
        claimRow = Nothing
        BtnConfirm.Enabled = False
        BtnPrintTransfer.Visible = False
        GroupReplacement.Enabled = False
        If InitialClaimID <= 0 Then Throw New InvalidOperationException("กรุณาเลือกรายการเคลมก่อนดำเนินการชิ้นทดแทน")
        Dim meta = M_Serial_Claim.ClaimQuery(
            "SELECT Shop_ID,Chk_12,Chk_15 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'",
            "@actor", actor)
        ' Exactly one active account must match, so zero rows and duplicate rows both stop the
        ' load.
        If meta.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")
        Dim userShop As String = Convert.ToString(meta.Rows(0)("Shop_ID"))
        canApprove = userShop = "S01" AndAlso Convert.ToString(meta.Rows(0)("Chk_15")) = "1"
        ' The EXISTS clause repeats the access rule in SQL: a user from another shop gets no row
        ' unless they are an S01 account with Chk_15 or Chk_12 set. The joins add the product
        ' name, the shop name (falling back to Shop_ID) and any transfer bill.
        Dim sql = "SELECT c.*,p.P_Name,ISNULL(s.Shop_Name,c.Shop_ID) AS ShopText,t.Transfer_Bill
            FROM TB_AW_Claim_Serial c LEFT JOIN TB_Product p ON p.P_ID=c.Product_ID
            LEFT JOIN tb_Shop s ON s.Shop_ID=c.Shop_ID LEFT JOIN TB_AW_Claim_Transfer t ON t.Claim_ID=c.Claim_ID
            WHERE c.Claim_ID=@id AND EXISTS(SELECT 1 FROM tb_User_Account a
                WHERE a.Username=@actor AND a.Status=N'ทำงาน' AND (a.Shop_ID=c.Shop_ID
                    OR (a.Shop_ID=N'S01' AND (a.Chk_15=N'1' OR a.Chk_12=N'1'))))"
        Dim data = M_Serial_Claim.ClaimQuery(sql, "@id", InitialClaimID, "@actor", actor)
        If data.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบรายการเคลม หรือไม่มีสิทธิ์เข้าถึงสาขานี้")
        claimRow = data.Rows(0)
        ' Review access alone is read-only. Handover still needs operational access to the buyer's shop.
        canOperate = userShop = Convert.ToString(claimRow("Shop_ID")) OrElse
                     (userShop = "S01" AndAlso Convert.ToString(meta.Rows(0)("Chk_12")) = "1")
        ' Skipped once Saved is set, because the save changes the row version and the reload after
        ' it must still succeed.
        If ApproveOnConfirm AndAlso Not Saved Then
            ' For example, a CUSTOMER_SALE claim or a missing ReviewVersion throws here in approve
            ' mode even if the bytes would match.
            If Not (IsBranchStock() AndAlso ReviewVersion IsNot Nothing AndAlso
                    Enumerable.SequenceEqual(ReviewVersion, CType(claimRow("Version"), Byte()))) Then
                Throw New InvalidOperationException("ข้อมูลเคลมเปลี่ยนหลังตรวจ กรุณาปิดหน้านี้และตรวจรายการใหม่")
            End If
        End If

        TxtBill.Text = Convert.ToString(claimRow("Claim_Bill"))
        TxtShop.Text = Convert.ToString(claimRow("Shop_ID")) & " · " & Convert.ToString(claimRow("ShopText"))
        TxtKind.Text = If(IsBranchStock(), "เคลมสต็อกสาขา (ยังไม่ขาย)", "เคลมลูกค้า (ขายแล้ว)")
        TxtProduct.Text = Convert.ToString(claimRow("Product_ID")) & " · " & Convert.ToString(claimRow("P_Name"))
        TxtOldSerial.Text = Convert.ToString(claimRow("Old_Serial"))
        TxtWarranty.Text = If(IsBranchStock(), "ยังไม่เริ่มประกันจนขายให้ผู้บริโภค",
            If(claimRow.IsNull("Original_Expiry"), "-", Convert.ToDateTime(claimRow("Original_Expiry")).ToString("dd/MM/yyyy HH:mm")))
        TxtTransferBill.Text = If(HasTransfer(), Convert.ToString(claimRow("Transfer_Bill")), "-")
        ' Prepared_Serial is the default, and New_Serial replaces it whenever the column is not
        ' null.
        TxtReplacementSerial.Text = Convert.ToString(claimRow("Prepared_Serial"))
        If Not claimRow.IsNull("New_Serial") Then TxtReplacementSerial.Text = Convert.ToString(claimRow("New_Serial"))
        ' The box is locked once a transfer exists, after saving, or for a customer claim whose
        ' reservation is active, where the prepared serial is kept as shown.
        TxtReplacementSerial.ReadOnly = HasTransfer() OrElse
            (Not IsBranchStock() AndAlso Convert.ToBoolean(claimRow("Reservation_Active"))) OrElse Saved
        ' A branch stock claim without a transfer starts with an empty serial box, so the user
        ' must type the serial in.
        If IsBranchStock() AndAlso Not HasTransfer() Then TxtReplacementSerial.Clear()
        TxtDecisionNote.Text = If(InitialDecisionNote.Trim() <> "", InitialDecisionNote, Convert.ToString(claimRow("Decision_Note")))
        ChkConfirmed.Checked = False

        LblTitle.Text = If(IsBranchStock(), "ขั้นตอนถัดไป · จัดชิ้นทดแทนและสร้างใบโอน", "ขั้นตอนถัดไป · ส่งมอบชิ้นทดแทนให้ลูกค้า")
        LblSourceHint.Text = If(IsBranchStock(),
            "เลือก Serial จากสต็อกสำนักงานใหญ่ S01 ระบบตรวจใบโอนเดิมก่อนสร้างใหม่",
            "ใช้ Serial พร้อมขายในสาขาที่เปลี่ยนให้ลูกค้า ใช้วันหมดประกันเดิม")
        ' For customer claims the hint changes when M_Shop_Cycle reports that the claim uses S01
        ' customer service.
        If (Not IsBranchStock()) AndAlso M_Shop_Cycle.ClaimUsesHQCustomerService(InitialClaimID) Then
            LblSourceHint.Text = "ลูกค้าของร้านที่กำลังปิดหรือปิดแล้ว: ใช้ Serial พร้อมขายจากสำนักงานใหญ่ S01 และใช้วันหมดประกันเดิม"
        End If
        ChkConfirmed.Text = If(IsBranchStock(),
            "ยืนยันตรวจชิ้นทดแทนและจัดไว้เพื่อส่งให้สาขาตามรายการนี้แล้ว",
            "ยืนยันตรวจและส่งมอบชิ้นทดแทนให้ลูกค้าจริงแล้ว")
        BtnConfirm.Text = If(IsBranchStock(),
            If(ApproveOnConfirm, "อนุมัติและสร้างใบโอน", "ยืนยันสร้างใบโอน"), "ยืนยันส่งมอบให้ลูกค้า")
        LblResult.ForeColor = Color.DimGray
        ' Status text precedence is: existing transfer, then FULFILLED, then branch stock approve
        ' mode, then the generic approved message.
        If HasTransfer() Then
            LblResult.Text = "ใบโอน " & TxtTransferBill.Text & " · ติดตามและพิมพ์ที่เมนูโอนสินค้า งานเคลมปิดเมื่อสาขายืนยันรับ"
        ElseIf Convert.ToString(claimRow("Status")) = "FULFILLED" Then
            LblResult.Text = "ส่งมอบชิ้นทดแทนเรียบร้อยแล้ว"
        ElseIf IsBranchStock() AndAlso ApproveOnConfirm Then
            LblResult.Text = "ระบบจะบันทึกอนุมัติและใบโอนพร้อมกัน เมื่อกดยืนยันสำเร็จเท่านั้น"
        Else
            LblResult.Text = "อนุมัติแล้ว สามารถดำเนินการตอนนี้ หรือปิดแล้วกลับมาทำต่อจากรายการเคลมได้"
        End If
        ' Editing and confirming follow the same check, so CanSaveReplacement alone decides both.
        GroupReplacement.Enabled = CanSaveReplacement()
        BtnConfirm.Enabled = GroupReplacement.Enabled
        BtnConfirm.Visible = Not HasTransfer()
        BtnPrintTransfer.Visible = HasTransfer()
        BtnPrintTransfer.Enabled = HasTransfer()
        ' Replaces the message when the user cannot act on a claim that has neither a transfer nor
        ' FULFILLED status.
        If Not BtnConfirm.Enabled AndAlso
           Not HasTransfer() AndAlso Convert.ToString(claimRow("Status")) <> "FULFILLED" Then
            LblResult.Text = "รายการนี้ยังไม่พร้อมดำเนินการ หรือบัญชีนี้ไม่มีสิทธิ์จัดชิ้นทดแทน ให้ผู้มีสิทธิ์เปิดทำต่อจากรายการเคลม"
        End If
    End Sub

    Private Function IsBranchStock() As Boolean
        Return claimRow IsNot Nothing AndAlso Convert.ToString(claimRow("Claim_Kind")) = "BRANCH_STOCK"
    End Function
    Private Function HasTransfer() As Boolean
        Return claimRow IsNot Nothing AndAlso Not claimRow.IsNull("Transfer_Bill")
    End Function
    ''' <summary>
    ''' Example: a branch stock claim with ApproveOnConfirm False and status OPEN returns false even
    ''' when canApprove is true. A customer claim in approve mode always returns false.
    ''' </summary>
    Private Function CanSaveReplacement() As Boolean
        If claimRow Is Nothing OrElse Saved OrElse HasTransfer() Then Return False
        Dim claimStatus As String = Convert.ToString(claimRow("Status"))
        If IsBranchStock() Then
            Return canApprove AndAlso
                ((ApproveOnConfirm AndAlso claimStatus = "OPEN") OrElse (Not ApproveOnConfirm AndAlso claimStatus = "APPROVED"))
        End If
        Return Not ApproveOnConfirm AndAlso canOperate AndAlso claimStatus = "APPROVED"
    End Function

    ''' <summary>Save which serial becomes the replacement, and (in approve mode) approve in the same step.</summary>
    Friend Sub SaveReplacement()
        ' Checked again here because this Friend method can be called without going through the
        ' enabled button.
        If Not CanSaveReplacement() Then Throw New InvalidOperationException("ไม่มีสิทธิ์ หรือรายการเคลมเปลี่ยนสถานะแล้ว กรุณาเปิดรายการใหม่")
        If Not ChkConfirmed.Checked Then Throw New InvalidOperationException("กรุณายืนยันตรวจชิ้นทดแทน / ส่งมอบสินค้าจริงตามรายการ")
        If TxtReplacementSerial.Text.Trim() = "" Then Throw New InvalidOperationException("กรุณาระบุ Serial ชิ้นทดแทน")
        ' The note must be 1 to 500 characters after trimming.
        If TxtDecisionNote.Text.Trim() = "" OrElse TxtDecisionNote.Text.Trim().Length > 500 Then Throw New InvalidOperationException("ระบุหมายเหตุ 1–500 ตัวอักษร")

        ' Only branch stock in approve mode sends APPROVE. Every other allowed case sends HANDOVER
        ' with the same arguments.
        Dim action As String = If(IsBranchStock() AndAlso ApproveOnConfirm, "APPROVE", "HANDOVER")
        ' The loaded Version bytes are passed with the action, the trimmed note and the trimmed
        ' replacement serial.
        M_Serial_Claim.ClaimQuery("EXEC dbo.sp_AW_Claim_Action @id,@action,@actor,@version,@note,1,@replacement",
            "@id", claimRow("Claim_ID"), "@action", action, "@actor", actor, "@version", CType(claimRow("Version"), Byte()),
            "@note", TxtDecisionNote.Text.Trim(), "@replacement", TxtReplacementSerial.Text.Trim())
        ' Saved is set before the reload so the version check is skipped and confirm stays
        ' disabled. If the reload throws, the caller can still tell that the write happened.
        Saved = True
        LoadReplacement()
        LblResult.ForeColor = Color.DarkGreen
        ' Overwrites the status text that LoadReplacement just set.
        LblResult.Text = If(IsBranchStock(),
            "สร้างใบโอนสำเร็จ " & TxtTransferBill.Text & " · รอสาขายืนยันรับสินค้า",
            "ส่งมอบชิ้นทดแทนสำเร็จ · ใช้วันหมดประกันเดิม")
    End Sub

    Private Sub ConfirmClicked(sender As Object, e As EventArgs) Handles BtnConfirm.Click
        ' Clicks are ignored while a save or print is running.
        If busy Then Return
        If MessageBox.Show(BtnConfirm.Text & vbCrLf & TxtBill.Text & vbCrLf & "Serial ทดแทน: " & TxtReplacementSerial.Text.Trim(),
                           "ยืนยันชิ้นทดแทน", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
        ' Close is disabled as well, so the form cannot be dismissed during the save.
        busy = True : BtnConfirm.Enabled = False : BtnClose.Enabled = False
        Try
            SaveReplacement()
            MessageBox.Show(LblResult.Text, "บันทึกชิ้นทดแทน", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After a successful branch stock save, the transfer preview opens immediately. If
            ' that fails, the form stays open with the print button so the user can retry.
            If IsBranchStock() AndAlso HasTransfer() Then
                Try
                    PrintSavedTransfer()
                Catch printEx As Exception
                    LblResult.Text = "บันทึกสำเร็จแล้ว แต่เปิดใบโอนไม่สำเร็จ: " & printEx.Message
                    MessageBox.Show(LblResult.Text & vbCrLf & "กดพิมพ์ใบโอนเพื่อลองใหม่ได้",
                                    "พิมพ์ใบโอน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End Try
            End If
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            LblResult.ForeColor = Color.Firebrick : LblResult.Text = ex.Message
            ' Saved separates a failed write from a write that succeeded but whose reload failed.
            MessageBox.Show((If(Saved, "บันทึกสำเร็จแล้ว แต่โหลดรายละเอียดไม่สำเร็จ: ", "บันทึกไม่สำเร็จ: ")) & ex.Message,
                            "ชิ้นทดแทน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            ' The button state is re-evaluated rather than restored, so it stays disabled after a
            ' successful save.
            busy = False : BtnClose.Enabled = True : BtnConfirm.Enabled = CanSaveReplacement()
        End Try
    End Sub

    ''' <summary>Opens the saved BRANCH_STOCK replacement transfer by its Transfer_Bill.</summary>
    Friend Sub PrintSavedTransfer()
        ' Only branch stock claims with a transfer bill can be printed.
        If Not IsBranchStock() OrElse Not HasTransfer() Then Throw New InvalidOperationException("ยังไม่มีใบโอนชิ้นทดแทนสำหรับพิมพ์")
        frm_Bil_Tranfer_List.PrintTransferPreview(Convert.ToString(claimRow("Transfer_Bill")), Me, False)
    End Sub

    Private Sub PrintClicked(sender As Object, e As EventArgs) Handles BtnPrintTransfer.Click
        If busy Then Return
        busy = True
        BtnPrintTransfer.Enabled = False
        Try
            PrintSavedTransfer()
        Catch ex As Exception
            MessageBox.Show("เปิดใบโอนไม่สำเร็จ: " & ex.Message, "พิมพ์ใบโอน",
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            busy = False
            BtnPrintTransfer.Enabled = True
        End Try
    End Sub

    Private Sub CloseClicked(sender As Object, e As EventArgs) Handles BtnClose.Click
        If busy Then Return
        ' OK tells the caller the claim changed, even when the user leaves by Close after a print
        ' failure.
        DialogResult = If(Saved, DialogResult.OK, DialogResult.Cancel)
        Close()
    End Sub
End Class
