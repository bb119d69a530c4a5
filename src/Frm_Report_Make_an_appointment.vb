' Builds and shows an appointment report for the current shop over a date range picked on the
' form, optionally narrowed by car registration number. Clicking the button runs the preview
' routine, which picks one of two queries into the Sql variable. It wraps that query in a Telerik
' SqlDataSource with parameters taken from the date pickers, the search box and the main form's
' shop label. It then binds the source to the report and refreshes the viewer.
Imports Telerik.Reporting
Imports Telerik.ReportViewer
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Imports System.Data.SqlClient
Public Class frm_Report_Make_an_appointment
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Preview_Report_Make_an_appointment()

    End Sub
    Private Sub Preview_Report_Make_an_appointment()
        Cursor.Current = Cursors.WaitCursor

        ' An empty search box selects the query without the registration filter; both queries
        ' share the same columns, joins and FT_Date ordering.
        If txt_Search_Regno.Text = "" Then
            Sql = String.Format("SELECT tb_Make_an_appointment.SA_ID, tb_Make_an_appointment.Car_Vin, tb_Make_an_appointment.EN_Date, tb_Make_an_appointment.Detail, tb_Make_an_appointment.Remark, tb_Make_Detail_Call.Call_Date, tb_Make_Detail_Call.Detail AS Expr1, tb_Car.Car_EngNo, tb_Car.Car_RegNo, tb_Car.Car_Bran, tb_Car.Car_Model, tb_Car.Car_Color, tb_Car.Car_Year, tb_Customer.Cus_Name_Last, tb_Customer.Cus_Address, tb_Customer.Cus_Address2, tb_Customer.Cus_Phone, tb_Car.Car_Remark FROM tb_Make_an_appointment INNER JOIN tb_Make_Detail_Call ON tb_Make_an_appointment.SA_ID = tb_Make_Detail_Call.SA_ID INNER JOIN tb_Car ON tb_Make_an_appointment.Car_Vin = tb_Car.Car_Vin INNER JOIN tb_Customer ON tb_Car.Cus_ID = tb_Customer.Cus_ID Where tb_Make_an_appointment.Shop_ID=@Shop_ID AND tb_Make_an_appointment.FT_Date Between @DateStart and @DateEnd ORDER By tb_Make_an_appointment.FT_Date ASC ")
        Else
            Sql = String.Format("SELECT tb_Make_an_appointment.SA_ID, tb_Make_an_appointment.Car_Vin, tb_Make_an_appointment.EN_Date, tb_Make_an_appointment.Detail, tb_Make_an_appointment.Remark, tb_Make_Detail_Call.Call_Date, tb_Make_Detail_Call.Detail AS Expr1, tb_Car.Car_EngNo, tb_Car.Car_RegNo, tb_Car.Car_Bran, tb_Car.Car_Model, tb_Car.Car_Color, tb_Car.Car_Year, tb_Customer.Cus_Name_Last, tb_Customer.Cus_Address, tb_Customer.Cus_Address2, tb_Customer.Cus_Phone, tb_Car.Car_Remark FROM tb_Make_an_appointment INNER JOIN tb_Make_Detail_Call ON tb_Make_an_appointment.SA_ID = tb_Make_Detail_Call.SA_ID INNER JOIN tb_Car ON tb_Make_an_appointment.Car_Vin = tb_Car.Car_Vin INNER JOIN tb_Customer ON tb_Car.Cus_ID = tb_Customer.Cus_ID Where tb_Make_an_appointment.Shop_ID=@Shop_ID AND tb_Make_an_appointment.FT_Date Between @DateStart and @DateEnd AND tb_Car.Car_RegNo like @RegNo ORDER By tb_Make_an_appointment.FT_Date ASC ")
        End If

        Dim reportProcessor As New Report_Make_an_appointment
        Dim dataSource As New Telerik.Reporting.SqlDataSource

        ' An empty setting selects Cn_Report, and any other value selects Cn_Report2; the query is
        ' the same either way.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            dataSource.ConnectionString = Cn_Report
            dataSource.SelectCommand = Sql
        Else
            dataSource.ConnectionString = Cn_Report2
            dataSource.SelectCommand = Sql
        End If

        dataSource.Parameters.Add("@Shop_ID", System.Data.DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
        ' Both dates are passed as strings after going through GetdateStart, and the query filters
        ' FT_Date with BETWEEN on them.
        dataSource.Parameters.Add("@DateStart", System.Data.DbType.String, CStr(GetdateStart(DateTimePicker1.Value)))
        dataSource.Parameters.Add("@DateEnd", System.Data.DbType.String, CStr(GetdateStart(DateTimePicker2.Value)))
        ' This parameter is added even when the first query does not use it. Wildcards on both
        ' sides make it match anywhere, so "AB" matches "1AB234".
        dataSource.Parameters.Add("@RegNo", System.Data.DbType.String, "%" & txt_Search_Regno.Text & "%")

        ' The report's date boxes show the same converted values that filter the query.
        reportProcessor.txt_Date1.Value = GetdateStart(DateTimePicker1.Value)
        reportProcessor.txt_Date2.Value = GetdateStart(DateTimePicker2.Value)

        reportProcessor.DataSource = dataSource

        ' The source is assigned before RefreshReport so the viewer renders with the new data.
        ReportViewer_Sale.ReportSource = reportProcessor
        ReportViewer_Sale.RefreshReport()
    End Sub

End Class
