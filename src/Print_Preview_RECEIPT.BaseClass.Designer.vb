Partial Class Print_Preview_RECEIPT
    Inherits Telerik.Reporting.Report

End Class
