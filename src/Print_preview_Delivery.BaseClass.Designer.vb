Partial Class Print_preview_Delivery
    Inherits Telerik.Reporting.Report

End Class
