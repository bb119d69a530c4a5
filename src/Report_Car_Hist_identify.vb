''' <summary>
''' ประวัติการซ่อมรถ (แยกอาการ)
''' </summary>
Public Class Report_Car_Hist_identify
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
