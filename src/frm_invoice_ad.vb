' Partial form class whose constructor builds its controls; declares row-counter and pricing
' fields.
Partial Public Class frm_invoice_ad
    Private RowsID As Integer = 0
    Private Qty, Price, T_Price, Discount, PriceNet As Double

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
