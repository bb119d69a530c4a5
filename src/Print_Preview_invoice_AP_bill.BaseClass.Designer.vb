Partial Class Print_Preview_invoice_AP_bill
    Inherits Telerik.Reporting.Report

End Class
