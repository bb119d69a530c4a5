' Each new instance runs InitializeComponent once, when constructed, to set up its components.
Partial Public Class Print_RECIEPET_Pic

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
