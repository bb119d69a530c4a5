''' <summary>
''' Confirmation dialog whose confirm button is enabled only when all inputs pass; Prepare should
''' run first, since it stores the shop code the typed confirmation must match.
''' </summary>
Public Class frm_Shop_Cycle_Open
    Private shopCode As String
    Friend ReadOnly RequestKey As Guid = Guid.NewGuid()

    Friend Sub Prepare(ByVal shop As String)
        shopCode = shop
        LblIntro.Text = "รหัสร้าน " & shop & vbCrLf &
            "เริ่มยอดศูนย์ แยกประวัติและประกันของเจ้าของเดิมไว้ สำนักงานใหญ่ดูย้อนหลังได้" & vbCrLf &
            "หลังเปิด ให้สร้างผู้ใช้ใหม่ ตั้งค่าคอมมิชชัน เป้ายอด และการแจ้งเตือนใหม่"
        LblConfirmation.Text = "พิมพ์รหัสร้าน " & shop & " เพื่อยืนยัน"
    End Sub

    Private Sub CheckFields(ByVal sender As Object, ByVal e As EventArgs) Handles TxtShopName.TextChanged, _
        TxtOwner.TextChanged, TxtReason.TextChanged, TxtConfirmation.TextChanged, ChkPhysical.CheckedChanged
        ' Trimmed lengths are checked, so a reason of "ab  c " counts as 4 characters and fails
        ' the minimum of 5; the confirmation must equal the shop code exactly and
        ' case-sensitively.
        BtnConfirm.Enabled = ChkPhysical.Checked AndAlso
            TxtShopName.Text.Trim.Length >= 2 AndAlso
            TxtOwner.Text.Trim.Length >= 2 AndAlso
            TxtReason.Text.Trim.Length >= 5 AndAlso
            TxtConfirmation.Text.Trim = shopCode
    End Sub

    Private Sub ConfirmClicked(ByVal sender As Object, ByVal e As EventArgs) Handles BtnConfirm.Click
        ' Assigning DialogResult closes the form when it is shown modally.
        If BtnConfirm.Enabled Then DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
