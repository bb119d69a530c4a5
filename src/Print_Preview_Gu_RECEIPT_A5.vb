Partial Public Class Print_Preview_Gu_RECEIPT_A5
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Builds the A5 landscape layout and binds its rows to SqlDataSource1.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

    End Sub
End Class
