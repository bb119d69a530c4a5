Partial Class Print_Preview_Gu_M
    Inherits Telerik.Reporting.Report

End Class
