Partial Public Class Preview_Emproyee
    Inherits Telerik.Reporting.Report

End Class
