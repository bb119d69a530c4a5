' Confirmation dialog for closing a shop: Prepare stores the shop code and fills the labels, each
' edit recomputes whether confirming is allowed, and the confirm click sets DialogResult to OK.
Imports System.Windows.Forms

Public Class frm_Shop_Close_Action
    Inherits Form

    Private shopCode As String
    ''' <summary>Generated once per dialog instance.</summary>
    Friend ReadOnly RequestKey As Guid = Guid.NewGuid()

    Friend Sub Prepare(ByVal shop As String, ByVal title As String, ByVal detail As String)
        shopCode = shop
        Text = title
        LblDetail.Text = "ร้าน " & shop & vbCrLf & detail
        LblConfirmation.Text = "พิมพ์รหัสร้าน " & shop & " เพื่อยืนยัน"
    End Sub

    Private Sub ValidateConfirmation(ByVal sender As Object, ByVal e As EventArgs) _
        Handles TxtReason.TextChanged, TxtConfirmation.TextChanged, ChkPhysical.CheckedChanged

        ' All three must hold: box ticked, trimmed reason of at least five characters ("  abc  "
        ' fails), and typed code equal to the shop code exactly, case-sensitive.
        BtnConfirm.Enabled = ChkPhysical.Checked _
                             AndAlso TxtReason.Text.Trim().Length >= 5 _
                             AndAlso String.Equals(TxtConfirmation.Text.Trim(), shopCode, StringComparison.Ordinal)
    End Sub

    Private Sub BtnConfirm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnConfirm.Click
        ' Guards the OK result behind the same validation state.
        If Not BtnConfirm.Enabled Then Exit Sub
        DialogResult = DialogResult.OK
    End Sub

End Class
