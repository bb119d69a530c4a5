''' <summary>
''' ใบผลการประเมินพนักงาน
''' </summary>
Public Class Emproyee_score
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the report's layout by calling InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
