' Shows one serial claim, chosen by InitialClaimID, and lets the user approve or reject it or
' continue to the replacement step, depending on its status, kind and the actor's rights.
' LoadClaim reads the rights and the claim row, fills the read-only fields, then calls
' UpdateActions, which sets the buttons through CanRunAction. A BRANCH_STOCK approval is not saved
' here: it opens frm_Serial_Claim_Replacement in approve mode. Other approvals and rejections run
' sp_AW_Claim_Action and then reload. The claimRow, busy and rights fields are shared by all
' handlers, and each database step is followed by LoadClaim.
Option Strict On

Public Class frm_Serial_Claim
    ''' <summary>
    ''' The caller must set this to a positive ID before the form loads, or LoadClaim throws.
    ''' </summary>
    Friend InitialClaimID As Long
    ''' <summary>
    ''' claimRow is Nothing whenever no claim is loaded, and every helper checks for that. busy
    ''' blocks repeat clicks while a dialog or database call is running.
    ''' </summary>
    Private claimRow As DataRow, actor, userShop As String, canChooseShop, canApprove, busy As Boolean

    Private Sub ClaimLoaded(sender As Object, e As EventArgs) Handles Me.Load
        ' This name is sent as @actor in every query and stored procedure call.
        actor = Frm_main.Lbl_Username.Text
        Try
            LoadClaim()
        Catch ex As Exception
            ' LoadClaim clears claimRow and disables the group before anything can fail, so a load
            ' error leaves the form with no actions available.
            LblResult.Text = ex.Message : LblResult.ForeColor = Color.Firebrick
        End Try
    End Sub

    Friend Sub LoadClaim()
        ' Resetting first means any exception below leaves no stale claim or enabled buttons
        ' behind.
        claimRow = Nothing : GroupDetails.Enabled = False : UpdateActions()
        If InitialClaimID <= 0 Then Throw New InvalidOperationException("กรุณาเลือกรายการจากหน้ารายการเคลม Serial")
        Dim rights = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,Chk_12,Chk_15 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", actor)
        If rights.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")
        userShop = Convert.ToString(rights.Rows(0)("Shop_ID"))
        ' Both rights require shop S01 plus a flag of "1". For example, S01 with Chk_15=1 and
        ' Chk_12=0 can approve, but cannot continue a customer claim of another shop.
        canApprove = userShop = "S01" AndAlso Convert.ToString(rights.Rows(0)("Chk_15")) = "1"
        canChooseShop = userShop = "S01" AndAlso Convert.ToString(rights.Rows(0)("Chk_12")) = "1"
        ' OBJECT_ID returns NULL when the procedure does not exist, so the form refuses to load
        ' before any action could call it.
        If M_Serial_Claim.ClaimQuery("SELECT OBJECT_ID('dbo.sp_AW_Claim_Receive_Transfer','P') AS Ready").Rows(0).IsNull("Ready") Then Throw New InvalidOperationException("กรุณาติดตั้ง migration 20261016_serial_claim_transfers ก่อนใช้งาน")

        ' The EXISTS clause repeats the rights check in SQL: the actor sees claims of its own
        ' shop, or of any shop when at S01 with either flag. StatusText splits APPROVED by whether
        ' a transfer bill exists.
        Dim sql As String = "SELECT c.*,t.Transfer_Bill,t.ReceivedAt,p.P_Name,ISNULL(s.Shop_Name,c.Shop_ID) AS ShopText,
            CASE c.Claim_Kind WHEN 'CUSTOMER' THEN N'เคลมลูกค้า' ELSE N'เคลมสต็อกสาขา' END AS KindText,
            CASE c.Status WHEN 'OPEN' THEN N'รอตรวจ' WHEN 'APPROVED' THEN CASE WHEN t.Transfer_Bill IS NULL THEN N'อนุมัติ / รอชิ้นทดแทน' ELSE N'รอสาขารับโอนทดแทน' END
                WHEN 'FULFILLED' THEN N'ส่งมอบแล้ว' WHEN 'REJECTED' THEN N'ไม่อนุมัติ / คืนชิ้นเดิม' ELSE N'ยกเลิก' END AS StatusText
            FROM TB_AW_Claim_Serial c LEFT JOIN TB_AW_Claim_Transfer t ON t.Claim_ID=c.Claim_ID LEFT JOIN TB_Product p ON p.P_ID=c.Product_ID
            LEFT JOIN tb_Shop s ON s.Shop_ID=c.Shop_ID
            WHERE c.Claim_ID=@id AND EXISTS(SELECT 1 FROM tb_User_Account a
                WHERE a.Username=@actor AND a.Status=N'ทำงาน' AND (a.Shop_ID=c.Shop_ID
                    OR (a.Shop_ID=N'S01' AND (a.Chk_15=N'1' OR a.Chk_12=N'1'))))"
        Dim rows = M_Serial_Claim.ClaimQuery(sql, "@id", InitialClaimID, "@actor", actor)
        ' Anything other than exactly one row is treated as not found, including extra rows
        ' produced by the joins.
        If rows.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบรายการเคลม หรือไม่มีสิทธิ์เข้าถึงสาขานี้")
        claimRow = rows.Rows(0)
        TxtBill.Text = Convert.ToString(claimRow("Claim_Bill"))
        TxtCreatedAt.Text = DateText(claimRow("CreatedAt"))
        TxtShop.Text = Convert.ToString(claimRow("Shop_ID")) & " · " & Convert.ToString(claimRow("ShopText"))
        TxtKind.Text = Convert.ToString(claimRow("KindText"))
        TxtProductID.Text = Convert.ToString(claimRow("Product_ID"))
        TxtProductName.Text = Convert.ToString(claimRow("P_Name"))
        TxtOldSerial.Text = Convert.ToString(claimRow("Old_Serial"))
        TxtNewSerial.Text = If(claimRow.IsNull("New_Serial"), "-", Convert.ToString(claimRow("New_Serial")))
        TxtSaleBill.Text = If(claimRow.IsNull("Sale_Bill_ID"), "-", Convert.ToString(claimRow("Sale_Bill_ID")))
        ' Customer claims show the original expiry date, and branch-stock claims show a fixed
        ' message instead.
        TxtWarranty.Text = If(Convert.ToString(claimRow("Claim_Kind")) = "CUSTOMER", DateText(claimRow("Original_Expiry")), "เริ่มเมื่อขายให้ผู้บริโภค")
        TxtSymptom.Text = Convert.ToString(claimRow("Symptom"))
        TxtPreviousDecision.Text = Convert.ToString(claimRow("Decision_Note"))
        LblTimeline.Text = "อนุมัติ: " & DateText(claimRow("ApprovedAt")) & "     ส่งมอบ: " & DateText(claimRow("HandedOverAt"))
        LblStatus.Text = Convert.ToString(claimRow("StatusText"))
        ' REJECTED, cancelled and any unknown status fall to the grey style.
        Select Case Convert.ToString(claimRow("Status"))
            Case "OPEN" : LblStatus.BackColor = Color.MistyRose : LblStatus.ForeColor = Color.DarkRed
            Case "APPROVED" : LblStatus.BackColor = Color.LightBlue : LblStatus.ForeColor = Color.DarkBlue
            Case "FULFILLED" : LblStatus.BackColor = Color.Honeydew : LblStatus.ForeColor = Color.DarkGreen
            Case Else : LblStatus.BackColor = Color.Gainsboro : LblStatus.ForeColor = Color.DimGray
        End Select
        GroupDetails.Enabled = True
        ' The confirmation and note are cleared on every load, so a previous decision cannot be
        ' resubmitted unchanged.
        ChkPhysicalConfirmed.Checked = False : TxtDecisionNote.Clear()
        TxtTransferBill.Text = If(claimRow.IsNull("Transfer_Bill"), "-", Convert.ToString(claimRow("Transfer_Bill")))
        LblResult.ForeColor = Color.DimGray
        LblResult.Text = If(Convert.ToString(claimRow("Claim_Kind")) = "CUSTOMER", "อนุมัติแล้วจึงเปิดขั้นตอนส่งมอบชิ้นทดแทน · ใช้วันหมดประกันเดิม", If(HasTransfer(), "ใบโอน " & TxtTransferBill.Text & " · ติดตามส่งสินค้าในเมนูโอนสินค้า งานเคลมปิดเมื่อสาขายืนยันรับ", "ตรวจผลเคลมแล้วกดอนุมัติ ระบบจะเปิดหน้าจัดชิ้นทดแทนและสร้างใบโอน"))
        UpdateActions()
    End Sub

    ''' <summary>
    ''' Null and DBNull become "-". Other values are formatted as, for example, 05/03/2024 14:30.
    ''' </summary>
    Private Function DateText(value As Object) As String
        Return If(value Is Nothing OrElse IsDBNull(value), "-", Convert.ToDateTime(value).ToString("dd/MM/yyyy HH:mm"))
    End Function

    Private Function IsBranchStock() As Boolean
        Return claimRow IsNot Nothing AndAlso Convert.ToString(claimRow("Claim_Kind")) = "BRANCH_STOCK"
    End Function

    Private Function HasTransfer() As Boolean
        Return claimRow IsNot Nothing AndAlso Not claimRow.IsNull("Transfer_Bill")
    End Function

    ''' <summary>
    ''' Only APPROVE and REJECT are recognised. Both need canApprove, status OPEN and no transfer
    ''' bill; any other action returns False.
    ''' </summary>
    Private Function CanRunAction(action As String) As Boolean
        If claimRow Is Nothing Then Return False
        Dim status As String = Convert.ToString(claimRow("Status"))
        Select Case action
            Case "APPROVE", "REJECT" : Return canApprove AndAlso status = "OPEN" AndAlso Not HasTransfer()
        End Select
        Return False
    End Function

    Private Sub UpdateActions()
        BtnApproveClaim.Enabled = Not busy AndAlso CanRunAction("APPROVE")
        BtnRejectClaim.Enabled = Not busy AndAlso CanRunAction("REJECT")
        ' The decision buttons are visible for every OPEN claim but enabled only when CanRunAction
        ' allows it, so users without approval rights see them greyed out.
        Dim canDecide As Boolean = claimRow IsNot Nothing AndAlso Convert.ToString(claimRow("Status")) = "OPEN"
        BtnApproveClaim.Visible = canDecide : BtnRejectClaim.Visible = canDecide
        Dim canTransfer As Boolean = claimRow IsNot Nothing AndAlso Convert.ToString(claimRow("Status")) = "APPROVED" AndAlso Not HasTransfer()
        BtnReplacement.Visible = canTransfer
        ' Branch-stock claims need canApprove. Customer claims need the claim's shop to match the
        ' user's shop, or canChooseShop. For example, an S01 user with only Chk_15 sees a S05
        ' customer claim's button disabled.
        BtnReplacement.Enabled = Not busy AndAlso canTransfer AndAlso (If(IsBranchStock(), canApprove, Convert.ToString(If(claimRow Is Nothing, Nothing, claimRow("Shop_ID"))) = userShop OrElse canChooseShop))
        ' The note and checkbox accept input only while a decision can actually be made.
        Dim editable = BtnApproveClaim.Enabled OrElse BtnRejectClaim.Enabled
        TxtDecisionNote.Enabled = editable : ChkPhysicalConfirmed.Enabled = editable
        BtnApproveClaim.Text = If(IsBranchStock(), "อนุมัติ → จัดชิ้นทดแทน", "อนุมัติรับเคลม")
        BtnReplacement.Text = If(IsBranchStock(), "ดำเนินการต่อ · สร้างใบโอนทดแทน", "ดำเนินการต่อ · ส่งมอบให้ลูกค้า")
    End Sub

    Private Sub ValidateClaimAction(action As String)
        If Not CanRunAction(action) Then Throw New InvalidOperationException("ไม่มีสิทธิ์ทำรายการนี้ หรือสถานะเคลมไม่รองรับการทำรายการ")
        If Not ChkPhysicalConfirmed.Checked Then Throw New InvalidOperationException("กรุณายืนยันการตรวจ / ส่งคืน / ส่งมอบสินค้าจริง")
        ' The trimmed note must be between 1 and 500 characters.
        If TxtDecisionNote.Text.Trim = "" OrElse TxtDecisionNote.Text.Trim.Length > 500 Then Throw New InvalidOperationException("ระบุผลตรวจ / หมายเหตุ")
    End Sub

    Friend Sub ExecuteClaimAction(action As String)
        ValidateClaimAction(action)
        ' A branch-stock approval is handed to the replacement dialog in approve mode, and no
        ' stored procedure runs here.
        If action = "APPROVE" AndAlso IsBranchStock() Then OpenReplacementStep(True) : Return
        ' Version comes from the row read by the last LoadClaim, and the note is trimmed the same
        ' way it was validated.
        M_Serial_Claim.ClaimQuery("EXEC dbo.sp_AW_Claim_Action @id,@action,@actor,@version,@note,@confirmed,@replacement", "@id", claimRow("Claim_ID"), "@action", action, "@actor", actor, "@version", CType(claimRow("Version"), Byte()), "@note", TxtDecisionNote.Text.Trim, "@confirmed", True, "@replacement", "")
        ' The reload happens before the message is built, so the status and transfer bill shown
        ' are the saved ones.
        LoadClaim() : LblResult.ForeColor = Color.DarkGreen : LblResult.Text = "บันทึกสำเร็จ · " & TxtBill.Text & " · " & LblStatus.Text & If(HasTransfer(), " · ใบโอน " & TxtTransferBill.Text, "")
        ' After a customer approval the reloaded status is APPROVED with no transfer, which passes
        ' the continue-mode check in OpenReplacementStep.
        If action = "APPROVE" Then OpenReplacementStep(False)
    End Sub

    ''' <summary>
    ''' True means approve and create the transfer in the dialog (branch stock only). False means
    ''' continue an already approved claim.
    ''' </summary>
    Friend Sub OpenReplacementStep(approveWithTransfer As Boolean)
        If claimRow Is Nothing Then Throw New InvalidOperationException("กรุณาเปิดรายการเคลมใหม่")
        If approveWithTransfer Then
            If Not IsBranchStock() Then Throw New InvalidOperationException("ขั้นตอนนี้ใช้เฉพาะเคลมสต็อกสาขา")
            ValidateClaimAction("APPROVE")
        ElseIf Convert.ToString(claimRow("Status")) <> "APPROVED" OrElse HasTransfer() Then
            Throw New InvalidOperationException("รายการนี้ไม่อยู่ระหว่างรอจัดชิ้นทดแทน")
        End If
        Dim saved As Boolean
        Using dialog As New frm_Serial_Claim_Replacement
            dialog.InitialClaimID = InitialClaimID
            dialog.ApproveOnConfirm = approveWithTransfer
            ' ToArray hands the dialog its own copy of the version bytes.
            dialog.ReviewVersion = DirectCast(claimRow("Version"), Byte()).ToArray()
            ' Approve mode passes the note just typed, while continue mode passes the stored
            ' decision note.
            dialog.InitialDecisionNote = If(approveWithTransfer, TxtDecisionNote.Text.Trim, Convert.ToString(claimRow("Decision_Note")))
            Try
                dialog.ShowDialog(Me)
                saved = dialog.Saved
            Finally
                ' The reload sits in Finally, so the form reflects whatever the dialog saved even
                ' if ShowDialog throws.
                LoadClaim()
            End Try
        End Using
        ' When nothing was saved, the orange message tells the user which state the claim was left
        ' in for the mode used.
        LblResult.ForeColor = If(saved, Color.DarkGreen, Color.DarkOrange)
        LblResult.Text = If(saved, "บันทึกสำเร็จ · " & LblStatus.Text & If(HasTransfer(), " · ใบโอน " & TxtTransferBill.Text, ""), If(approveWithTransfer, "ยังไม่บันทึกอนุมัติและใบโอน · สามารถตรวจแล้วดำเนินการใหม่ได้", "อนุมัติแล้ว · ยังไม่ส่งมอบชิ้นทดแทน กดดำเนินการต่อเมื่อพร้อม"))
    End Sub

    Private Sub ContinueReplacement(sender As Object, e As EventArgs) Handles BtnReplacement.Click
        ' This guard drops clicks that arrive while another action is running.
        If busy OrElse Not BtnReplacement.Enabled Then Return
        busy = True : UpdateActions()
        Try
            OpenReplacementStep(False)
        Catch ex As Exception
            LblResult.ForeColor = Color.Firebrick : LblResult.Text = ex.Message : MessageBox.Show(ex.Message, "ชิ้นทดแทน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            busy = False : UpdateActions()
        End Try
    End Sub

    Private Sub ActionClicked(sender As Object, e As EventArgs) Handles BtnApproveClaim.Click, BtnRejectClaim.Click
        If busy Then Return
        ' One handler serves both buttons, and the sender identifies which action was asked for.
        Dim action As String = If(sender Is BtnApproveClaim, "APPROVE", "REJECT")
        Try
            ' Validating before the confirmation box spares the user from confirming an action
            ' that would fail. ExecuteClaimAction validates again.
            ValidateClaimAction(action)
            Dim message As String = DirectCast(sender, Button).Text & vbCrLf & TxtBill.Text & " · Serial " & TxtOldSerial.Text
            If action = "APPROVE" Then message += vbCrLf & If(IsBranchStock(), "ขั้นตอนถัดไป: เลือกชิ้นทดแทนและยืนยันสร้างใบโอน ก่อนบันทึกอนุมัติ", "อนุมัติแล้วระบบจะเปิดขั้นตอนส่งมอบชิ้นทดแทนให้ลูกค้า")
            If action = "REJECT" Then message += vbCrLf & "ปิดคำขอครั้งนี้และคืนชิ้นเดิม ไม่ตัดสิทธิ์ประกันถาวร" & vbCrLf & "สามารถเปิดเคลมใหม่เพื่อพิจารณาได้ หากยังผ่านเงื่อนไขรับเคลม"
            If MessageBox.Show(message, "ยืนยันทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
            busy = True : UpdateActions()
            ExecuteClaimAction(action)
            ' APPROVE shows no box here because the replacement step has already written its
            ' result to LblResult.
            If action <> "APPROVE" Then MessageBox.Show(LblResult.Text, "จัดการเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            LblResult.ForeColor = Color.Firebrick : LblResult.Text = ex.Message : MessageBox.Show("ทำรายการไม่สำเร็จ: " & ex.Message, "จัดการเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            busy = False : UpdateActions()
        End Try
    End Sub

    Private Sub OpenClaimHelp(sender As Object, e As EventArgs) Handles BtnClaimHelp.Click
        If busy Then Return
        Using dialog As New frm_Serial_Claim_Help
            ' The help dialog receives the claim kind only when a claim is loaded.
            If claimRow IsNot Nothing Then dialog.ClaimKind = Convert.ToString(claimRow("Claim_Kind"))
            dialog.ShowDialog(Me)
        End Using
    End Sub
End Class
