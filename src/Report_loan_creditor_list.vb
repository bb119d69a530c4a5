''' <summary>
''' รายชื่อเจ้าหนี้เงินกู้
''' </summary>
Public Class Report_loan_creditor_list
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
