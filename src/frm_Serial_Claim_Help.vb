''' <summary>
''' Opens on the branch-stock help tab when ClaimKind is "BRANCH_STOCK", and on the customer tab
''' otherwise.
''' </summary>
Public Class frm_Serial_Claim_Help
    ''' <summary>
    ''' Set this before the form loads, because the tab is chosen only once, at load.
    ''' </summary>
    Friend ClaimKind As String = "CUSTOMER"

    Private Sub HelpLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        HelpTabs.SelectedTab = If(ClaimKind = "BRANCH_STOCK", TabBranchStock, TabCustomer)
    End Sub

    Private Sub CloseHelp(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
End Class
