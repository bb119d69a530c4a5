''' <summary>
''' ใบขอซื้อ (PR)
''' </summary>
Public Class Print_preview_PR_bill
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
