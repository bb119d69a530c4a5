''' <summary>
''' สินค้าคงเหลือตาม Lot
''' </summary>
Public Class Report_Print_Preview_Stock_Lot
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
