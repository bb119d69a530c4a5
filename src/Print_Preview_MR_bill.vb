''' <summary>
''' ใบขอเบิกวัสดุ (MR)
''' </summary>
Public Class Print_Preview_MR_bill
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
