Partial Public Class Report_print_agreement_A4_cut
    Inherits Telerik.Reporting.Report
End Class
