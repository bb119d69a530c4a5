Partial Public Class Print_RECIEPET
    ''' <summary>
    ''' Builds the layout only; VAT, net total and amount-text boxes start empty.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
