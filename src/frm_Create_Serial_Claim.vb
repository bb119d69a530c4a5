''' <summary>
''' Collects one or more serial numbers into a pending grid and opens them as a single serial claim
''' bill through database procedures. On load it checks that the needed procedures and column exist
''' and reads whether the user may change the claim shop. Each serial must pass InspectSerial, which
''' caches the returned row in inspected, before AddInspectedSerialToPending copies it into the
''' grid. Changing the serial, kind or shop clears that cache, and adding the first row locks kind
''' and shop. SaveClaim then sends every row as XML with requestKey, stores the returned bill
''' number, prints a preview and closes the form; busy blocks inspect, add, remove and save while a
''' save runs.
''' </summary>
Public Class frm_Create_Serial_Claim
    ''' <summary>
    ''' Filled only when the create call returns exactly one row, so it stays empty after any failed
    ''' or unconfirmed save.
    ''' </summary>
    Friend CreatedClaimBill As String = ""
    ''' <summary>
    ''' Generated once per form instance, so every save attempt from this form sends the same key to
    ''' the create procedure.
    ''' </summary>
    Dim requestKey As Guid = Guid.NewGuid
    ''' <summary>
    ''' Row from the last successful inspection; Nothing means adding must be refused.
    ''' </summary>
    Dim inspected As DataRow
    ''' <summary>
    ''' True only while SaveClaim runs.
    ''' </summary>
    Dim busy As Boolean
    Dim actor As String
    Dim canChooseShop As Boolean
    Private Sub ClaimLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = My.Resources.Home_icon
        ' Passed as @actor to the user lookup and to every claim procedure call.
        actor = Frm_main.Lbl_Username.Text
        With PendingGrid
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AutoGenerateColumns = False
        End With
        BtnAddSerial.Enabled = False
        TxtClaimShop.Text = Frm_main.Lbl_ShopID.Text
        ' Setting the shop text and the kind can raise ResetInspection, which sets the replacement
        ' box and hint text for the starting kind.
        ComboClaimKind.SelectedIndex = 0
        ' Any failed check below disables both input areas, so the form can only show the message.
        Try
            ' OBJECT_ID returns NULL when a procedure is absent, which the next line treats as not
            ' installed.
            Dim ready = M_Serial_Claim.ClaimQuery("SELECT OBJECT_ID('dbo.sp_AW_Claim_Create','P') AS CreateReady,OBJECT_ID('dbo.sp_AW_Claim_Inspect','P') AS InspectReady")
            If ready.Rows(0).IsNull("CreateReady") OrElse ready.Rows(0).IsNull("InspectReady") Then Throw New InvalidOperationException("ยังไม่ได้ติดตั้งระบบเคลม Serial กรุณาติดต่อสำนักงานใหญ่")
            ' COL_LENGTH is NULL when the column does not exist.
            Dim schemaReady = M_Serial_Claim.ClaimQuery("SELECT COL_LENGTH('dbo.TB_AW_Claim_Serial','Prepared_Serial') AS Ready")
            If schemaReady.Rows(0).IsNull("Ready") Then Throw New InvalidOperationException("กรุณาติดตั้ง migration ระบบกัน Serial ทดแทนเคลมก่อนใช้งาน")

            Dim transferReady = M_Serial_Claim.ClaimQuery("SELECT OBJECT_ID('dbo.sp_AW_Claim_Receive_Transfer','P') AS Ready")
            If transferReady.Rows(0).IsNull("Ready") Then Throw New InvalidOperationException("กรุณาติดตั้ง migration 20261016_serial_claim_transfers ก่อนใช้งาน")
            ' Exactly one active account is required; zero or duplicate rows both fail.
            Dim actorRow = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,Chk_12 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", actor)
            If actorRow.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")
            ' The shop becomes editable only when the user's Shop_ID is "S01" and Chk_12 is "1";
            ' otherwise it stays the main form's shop.
            canChooseShop = Convert.ToString(actorRow.Rows(0)("Shop_ID")) = "S01" AndAlso Convert.ToString(actorRow.Rows(0)("Chk_12")) = "1"
            TxtClaimShop.ReadOnly = Not canChooseShop
        Catch ex As Exception
            GroupBox1.Enabled = False
            IntakeBottom.Enabled = False
            LblResult.Text = ex.Message
            MessageBox.Show(ex.Message, "เปิดใบเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Index 0 maps to CUSTOMER and any other index to BRANCH_STOCK; it is read again at every
    ''' step, which is why the combo is locked once rows are pending.
    ''' </summary>
    Private Function Kind() As String
        Return If(ComboClaimKind.SelectedIndex = 0, "CUSTOMER", "BRANCH_STOCK")
    End Function
    Private Sub InspectSerial(sender As Object, e As EventArgs) Handles BtnInspect.Click
        If busy Then Exit Sub
        inspected = Nothing
        BtnAddSerial.Enabled = False

        Try
            ' Authorization and inspection run in one batch, and exactly one row must come back.
            Dim results = M_Serial_Claim.ClaimQuery("EXEC dbo.sp_AW_Claim_Authorize @actor,@shop,0; EXEC dbo.sp_AW_Claim_Inspect @serial,@kind,@shop", "@actor", actor, "@serial", TxtClaimSerial.Text.Trim, "@kind", Kind(), "@shop", TxtClaimShop.Text.Trim)
            If results.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบข้อมูล Serial")
            Dim row = results.Rows(0)
            ' For a shop that needs head-office service on this sale, only users who may choose
            ' the shop can continue, and only for customer claims; the replacement box is cleared
            ' and disabled because no replacement is entered here.
            If M_Shop_Cycle.ShopNeedsHQCustomerService(TxtClaimShop.Text.Trim, Convert.ToString(row("Sale_Bill_ID"))) Then
                If Not canChooseShop OrElse Kind() <> "CUSTOMER" Then Throw New InvalidOperationException("ร้านกำลังปิดหรือปิดแล้ว เปิดได้เฉพาะเคลมลูกค้าเดิมผ่านสำนักงานใหญ่")
                TxtReplacementSerial.Clear()
                TxtReplacementSerial.Enabled = False
                LblReservationHint.Text = "เคลมรอบร้านเดิมหรือร้านที่ปิด: เว้น Serial ทดแทนที่นี่ ใช้สินค้าสำนักงานใหญ่ตอนส่งมอบ ประกันต่อจากวันเดิม"
            End If
            LblEligibility.Text = Convert.ToString(row("Product_ID")) & " · " & Convert.ToString(row("Product_Name")) & vbCrLf & If(Kind() = "CUSTOMER", "ใบขาย " & Convert.ToString(row("Sale_Bill_ID")) & " · หมดประกัน " & DateText(row("Original_Expiry")), "สต็อกสาขา · ยังไม่เริ่มประกันผู้บริโภค")
            LblEligibility.ForeColor = Color.DarkGreen
            ' Set only after every check has passed, so a failure leaves Add disabled.
            inspected = row
            BtnAddSerial.Enabled = True
        Catch ex As Exception
            LblEligibility.ForeColor = Color.Red
            LblEligibility.Text = ex.Message
        End Try
    End Sub
    Private Sub SerialEnter(sender As Object, e As KeyEventArgs) Handles TxtClaimSerial.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Keeps the Enter key from reaching the text box.
            e.SuppressKeyPress = True
            InspectSerial(BtnInspect, EventArgs.Empty)
        End If
    End Sub
    ''' <summary>
    ''' Eligibility depends on serial, kind and shop together, so changing any of them discards the
    ''' cached inspection and disables Add.
    ''' </summary>
    Private Sub ResetInspection(sender As Object, e As EventArgs) Handles TxtClaimSerial.TextChanged, ComboClaimKind.SelectedIndexChanged, TxtClaimShop.TextChanged
        TxtReplacementSerial.Enabled = Kind() = "CUSTOMER"
        If Kind() <> "CUSTOMER" Then TxtReplacementSerial.Clear()
        LblReservationHint.Text = If(Kind() = "CUSTOMER", "กรอกได้เมื่อมีชิ้นพร้อมเปลี่ยนให้ลูกค้าในสาขา เว้นว่างได้ ระบบกันชิ้นเมื่อบันทึกใบเคลม", "สำนักงานใหญ่จะเลือก Serial ทดแทนและสร้างใบโอนส่งกลับสาขา ไม่ต้องระบุที่หน้านี้")
        inspected = Nothing
        BtnAddSerial.Enabled = False
        LblEligibility.ForeColor = Color.OrangeRed
        LblEligibility.Text = "กดปุ่มตรวจสิทธ์ก่อนเพิ่มรายการ (ระบบตรวจประกันและสถานะซ้ำอีกครั้งตอนบันทึก)"
    End Sub
    ''' <summary>
    ''' Wraps the Friend method so its errors reach the result label and a message box.
    ''' </summary>
    Private Sub AddSerial(sender As Object, e As EventArgs) Handles BtnAddSerial.Click
        If busy Then Exit Sub
        Try
            AddInspectedSerialToPending()
        Catch ex As Exception
            LblResult.Text = ex.Message
            MessageBox.Show(ex.Message, "เพิ่ม Serial", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the new grid row index. Checks in order: inspection exists, symptom is 1 to 500
    ''' characters after trimming, no replacement for branch stock, no collision with pending rows,
    ''' and the replacement differs from the claimed serial and passes the server check.
    ''' </summary>
    Friend Function AddInspectedSerialToPending() As Integer
        If inspected Is Nothing Then Throw New InvalidOperationException("กรุณาตรวจสิทธิ์ Serial อีกครั้งก่อนเพิ่มรายการ")
        Dim symptom = TxtSymptom.Text.Trim
        If symptom = "" OrElse symptom.Length > 500 Then Throw New InvalidOperationException("ระบุอาการเสียก่อนเพิ่มรายการ !")
        Dim serial = Convert.ToString(inspected("Serial_No"))
        Dim replacement = TxtReplacementSerial.Text.Trim
        If Kind() <> "CUSTOMER" AndAlso replacement <> "" Then Throw New InvalidOperationException("เคลมสต็อกสาขาให้สำนักงานใหญ่เลือกชิ้นทดแทน")
        ' Case-insensitive collision test. Example: if a row claims A with replacement B, then
        ' claiming B, or entering A or B as a new replacement, is refused.
        For Each item As DataGridViewRow In PendingGrid.Rows
            If item.IsNewRow Then Continue For
            Dim existingClaim = Convert.ToString(item.Cells("PendingSerial").Value)
            Dim existingReplacement = Convert.ToString(item.Cells("PendingReplacement").Value)
            If String.Equals(serial, existingReplacement, StringComparison.OrdinalIgnoreCase) OrElse (replacement <> "" AndAlso (String.Equals(replacement, existingClaim, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(replacement, existingReplacement, StringComparison.OrdinalIgnoreCase))) Then Throw New InvalidOperationException("Serial ทดแทนซ้ำหรือชนกับชิ้นที่ส่งเคลมในรายการนี้")
        Next
        If replacement <> "" Then
            If String.Equals(serial, replacement, StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("Serial ทดแทนต้องต่างจากชิ้นเดิม")
            ' The result is not read, so the add stops only if this call throws.
            M_Serial_Claim.ClaimQuery("EXEC dbo.sp_AW_Claim_Authorize @actor,@shop,0; EXEC dbo.sp_AW_Claim_Assert_Replacement @serial,@product,@shop,NULL", "@actor", actor, "@shop", TxtClaimShop.Text.Trim, "@serial", replacement, "@product", inspected("Product_ID"))
        End If
        ' The same claimed serial may appear only once in the grid.
        If PendingGrid.Rows.Cast(Of DataGridViewRow)().Any(Function(row) Not row.IsNewRow AndAlso String.Equals(Convert.ToString(row.Cells("PendingSerial").Value), serial, StringComparison.OrdinalIgnoreCase)) Then Throw New InvalidOperationException("Serial นี้อยู่ในรายการแล้ว")
        ' Filled by column name, so designer column order can change; PendingSequence is left
        ' empty and filled by RenumberPendingRows.
        Dim values(PendingGrid.Columns.Count - 1) As Object
        values(PendingGrid.Columns("PendingProduct").Index) = Convert.ToString(inspected("Product_ID"))
        values(PendingGrid.Columns("PendingName").Index) = Convert.ToString(inspected("Product_Name"))
        values(PendingGrid.Columns("PendingSerial").Index) = serial
        ' Branch stock rows have no sale bill or expiry and show "-".
        values(PendingGrid.Columns("PendingSale").Index) = If(Kind() = "CUSTOMER", Convert.ToString(inspected("Sale_Bill_ID")), "-")
        values(PendingGrid.Columns("PendingExpiry").Index) = If(Kind() = "CUSTOMER", DateText(inspected("Original_Expiry")), "-")
        values(PendingGrid.Columns("PendingSymptom").Index) = symptom
        values(PendingGrid.Columns("PendingReplacement").Index) = replacement
        Dim addedRow = PendingGrid.Rows.Add(values)
        ' All rows must share the kind and shop that are sent once at save.
        ComboClaimKind.Enabled = False
        TxtClaimShop.ReadOnly = True
        PendingGrid.CurrentCell = PendingGrid.Rows(addedRow).Cells("PendingSerial")
        PendingGrid.FirstDisplayedScrollingRowIndex = addedRow
        TxtClaimSerial.Clear()
        TxtSymptom.Clear()
        TxtReplacementSerial.Clear()
        TxtClaimSerial.Focus()
        LblResult.Text = "เพิ่ม Serial " & serial & " แล้ว · เตรียมเปิดเคลม " & PendingGrid.Rows.Count & " ชิ้น"
        Return addedRow
    End Function
    ''' <summary>
    ''' Sequence is display position plus one, recomputed after add, remove and sort.
    ''' </summary>
    Private Sub RenumberPendingRows(sender As Object, e As EventArgs) Handles PendingGrid.RowsAdded, PendingGrid.RowsRemoved, PendingGrid.Sorted
        For Each row As DataGridViewRow In PendingGrid.Rows
            If Not row.IsNewRow Then row.Cells("PendingSequence").Value = row.Index + 1
        Next
    End Sub
    Private Sub RemovePending(sender As Object, e As EventArgs) Handles BtnRemovePending.Click
        If Not busy AndAlso PendingGrid.CurrentRow IsNot Nothing AndAlso Not PendingGrid.CurrentRow.IsNewRow Then
            PendingGrid.Rows.Remove(PendingGrid.CurrentRow)
            ' Kind and shop unlock only when no rows remain, and the shop returns to the
            ' editability set at load.
            If PendingGrid.Rows.Count = 0 Then
                ComboClaimKind.Enabled = True
                TxtClaimShop.ReadOnly = Not canChooseShop
            End If
            LblResult.Text = "เตรียมเปิดเคลม " & PendingGrid.Rows.Count & " ชิ้น"
        End If
    End Sub
    ''' <summary>
    ''' Builds XML such as &lt;items&gt;&lt;item serial="A" symptom="x"
    ''' replacement="B"/&gt;&lt;/items&gt;, with no formatting. Symptom and replacement are checked
    ''' again because grid cells may have been edited after adding.
    ''' </summary>
    Friend Function CreatePendingClaim() As String
        If PendingGrid.Rows.Count = 0 Then Throw New InvalidOperationException("กรุณาเพิ่ม Serial ที่ต้องการเคลม")
        ' EndEdit returning False means a pending cell edit could not be committed.
        If Not PendingGrid.EndEdit() Then Throw New InvalidOperationException("กรุณาตรวจข้อมูลในตารางก่อนบันทึก")
        Dim xml = New XElement("items")
        For Each row As DataGridViewRow In PendingGrid.Rows
            If row.IsNewRow Then Continue For
            Dim symptom = Convert.ToString(row.Cells("PendingSymptom").Value).Trim
            If symptom = "" OrElse symptom.Length > 500 Then Throw New InvalidOperationException("ระบุอาการเสีย !")
            Dim item = New XElement("item", New XAttribute("serial", Convert.ToString(row.Cells("PendingSerial").Value)), New XAttribute("symptom", symptom))
            Dim replacementSerial = Convert.ToString(row.Cells("PendingReplacement").Value).Trim
            If Kind() <> "CUSTOMER" AndAlso replacementSerial <> "" Then Throw New InvalidOperationException("เคลมสต็อกสาขาห้ามระบุ Serial ทดแทนตอนเปิดเคลม")
            If replacementSerial <> "" Then item.Add(New XAttribute("replacement", replacementSerial))
            xml.Add(item)
        Next
        Dim results = M_Serial_Claim.ClaimQuery("EXEC dbo.sp_AW_Claim_Create @shop,@kind,@items,@key,@actor,@remark", "@shop", TxtClaimShop.Text.Trim, "@kind", Kind(), "@items", xml.ToString(SaveOptions.DisableFormatting), "@key", requestKey, "@actor", actor, "@remark", TxtClaimRemark.Text.Trim)
        ' Without exactly one confirming row, CreatedClaimBill is left unchanged and the caller
        ' gets an error.
        If results.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่ได้รับผลยืนยันใบเคลม กรุณาตรวจรายการก่อนบันทึกซ้ำ")
        CreatedClaimBill = Convert.ToString(results.Rows(0)("Claim_Bill"))
        Return CreatedClaimBill
    End Function
    ''' <summary>
    ''' Asks for confirmation, then creates the claim. A print failure is caught on its own, so a
    ''' saved claim is never reported as failed, and the form closes with OK either way.
    ''' </summary>
    Private Sub SaveClaim(sender As Object, e As EventArgs) Handles BtnCreateClaim.Click
        If busy OrElse PendingGrid.Rows.Count = 0 Then Exit Sub
        If MessageBox.Show("เปิดใบเคลม " & PendingGrid.Rows.Count & " ชิ้น? การเปิดใบเคลมยังไม่ใช่การส่งมอบชิ้นทดแทน", "ยืนยันเปิดเคลม", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        busy = True
        BtnCreateClaim.Enabled = False
        Try
            Dim billNo = CreatePendingClaim()

            LblResult.Text = "เปิดใบเคลมสำเร็จ " & billNo
            ' Refreshes the claim list form so the new bill appears.
            frm_Bil_Claim_List_head.Search_Data()
            MessageBox.Show(LblResult.Text, "เปิดใบเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Try
                M_bil.Fuc_Print_Preview_Claim_head(billNo)
            Catch printEx As Exception
                MessageBox.Show("บันทึกใบเคลม " & billNo & " สำเร็จแล้ว แต่เปิดพิมพ์ไม่สำเร็จ: " & printEx.Message & vbCrLf & "สามารถพิมพ์ซ้ำจากรายการใบเคลมได้ ไม่ต้องบันทึกใหม่", "พิมพ์ใบเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
            DialogResult = DialogResult.OK
            Close()

        Catch ex As Exception
            LblResult.Text = ex.Message
            MessageBox.Show("เปิดเคลมไม่สำเร็จ: " & ex.Message, "เปิดใบเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' Runs even after Close, so busy and the button are always reset.
            busy = False
            BtnCreateClaim.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Null or DBNull becomes "-"; any other value is formatted as dd/MM/yyyy, for example 5 March
    ''' 2025 becomes 05/03/2025.
    ''' </summary>
    Private Function DateText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return "-"
        Return Convert.ToDateTime(value).ToString("dd/MM/yyyy")
    End Function
End Class
