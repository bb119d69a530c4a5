Public Class frm_Shop_Close_All
    ''' <summary>
    ''' Holds the shop code, which the user must retype exactly after trimming, case included, to
    ''' enable confirmation.
    ''' </summary>
    Dim shopCode As String
    Dim readyToClose As Boolean
    Friend ReadOnly RequestKey As Guid = Guid.NewGuid()
    Friend Property PlanFingerprint As String

    ''' <summary>
    ''' Reads only the first Summary row, so an empty Summary table makes this throw.
    ''' </summary>
    Friend Sub Prepare(data As DataSet)
        Dim summary = data.Tables("Summary").Rows(0)
        shopCode = Convert.ToString(summary("Shop_ID"))
        PlanFingerprint = Convert.ToString(summary("Plan_Fingerprint"))
        ' Ready only with zero blockers and a fingerprint of exactly 64 characters; one blocker or
        ' a 63-character fingerprint keeps confirmation disabled.
        readyToClose = Convert.ToInt32(summary("Blockers")) = 0 AndAlso PlanFingerprint.Length = 64

        LblSummary.Text =
            "ร้าน " & shopCode & " · " & Convert.ToString(summary("Shop_Name")) & " · รอบที่ " & Convert.ToString(summary("Cycle_No")) & vbCrLf &
            "ปรับยอดสินค้าทั่วไป " & Convert.ToString(summary("General_Products")) & " รหัส รวม " & Convert.ToDecimal(summary("General_Quantity")).ToString("N2") & " ชิ้น ให้เหลือศูนย์" & vbCrLf &
            "ยืนยันสะสางยอดเงิน " & Convert.ToString(summary("Finance_Days")) & " วัน และระงับผู้ใช้ " & Convert.ToString(summary("Active_Users")) & " บัญชี พร้อมปิดร้าน" & vbCrLf &
            If(readyToClose, "ตรวจรายละเอียดด้านล่างก่อนยืนยัน · เก็บบิลและประกันเดิมทั้งหมด",
               "ยังปิดไม่ได้ " & Convert.ToString(summary("Blockers")) & " รายการ · ให้สะสางตามรายการก่อน")
        LblSummary.ForeColor = If(readyToClose, Drawing.Color.DarkSlateBlue, Drawing.Color.Maroon)
        StockGrid.DataSource = data.Tables("Stock")
        FinanceGrid.DataSource = data.Tables("Finance")
        BlockGrid.DataSource = data.Tables("Blockers")
        LblConfirmation.Text = "พิมพ์รหัสร้าน " & shopCode & " เพื่อยืนยัน"
        ' When blocked, opens the blocker tab so the reasons show first.
        If Not readyToClose Then PreviewTabs.SelectedTab = BlockTab
        ' Called directly to set the starting button state, because no text or checkbox event has
        ' fired yet.
        ValidateFields(Nothing, EventArgs.Empty)
    End Sub

    Private Sub ValidateFields(sender As Object, e As EventArgs) Handles TxtReason.TextChanged, TxtConfirmation.TextChanged, ChkPhysical.CheckedChanged
        ' A reason such as "ok" fails the five-character minimum even if everything else is set.
        BtnConfirm.Enabled = readyToClose AndAlso ChkPhysical.Checked AndAlso TxtReason.Text.Trim.Length >= 5 AndAlso TxtConfirmation.Text.Trim = shopCode
    End Sub

    Private Sub ConfirmClicked(sender As Object, e As EventArgs) Handles BtnConfirm.Click
        ' Checks Enabled again so OK is returned only when validation passed.
        If BtnConfirm.Enabled Then DialogResult = DialogResult.OK
    End Sub
End Class
