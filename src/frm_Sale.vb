' Holds string fields for this partial form class and builds the form's controls in the
' constructor.
Imports System.Data.OleDb
Imports Telerik.ReportViewer.WinForms.Controls
Imports Telerik.Reporting.Processing
Imports DevExpress.Utils

Partial Public Class frm_Sale
    Dim Chk_3 As String
    Dim Chk_11 As String
    Dim Chk_13 As String
    Dim SA_ID As String
    Dim Cus_ID As String
    Dim Status_Bill As String

    ''' <summary>
    ''' InitializeComponent must run before any code touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
