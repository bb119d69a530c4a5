Partial Class Report_Print_Preview_IV
    Inherits Telerik.Reporting.Report

End Class
