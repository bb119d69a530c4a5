Partial Public Class Print_Preview_invoice_AP_bill
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
