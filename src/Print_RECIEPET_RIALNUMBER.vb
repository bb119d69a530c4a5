''' <summary>
''' ใบเสร็จรับเงิน (Serial)
''' </summary>
Public Class Print_RECIEPET_RIALNUMBER
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
